' Typed DataSet code for DsProGenUp that defines two nested typed tables. The first,
' BoAAAUPricingInputTrnLimitDataTable, supplies an XML schema provider function: it builds a
' complex type for the table, then adds the dataset's schema to the caller's schema set unless a
' candidate under the same target namespace passes a byte-by-byte comparison. The second,
' sp_GenerateUPFeeDataTable, is a 27-column table of Decimal values that keeps one cached
' DataColumn reference per column. It exposes typed row access and add-row helpers. Every path
' that can leave the cached fields stale (deserialization and Clone) calls InitVars afterwards to
' point those fields at the columns the table actually holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingInputTrnLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnLimitRow)
        
        ''' <summary>
        ''' Schema provider for BoAAAUPricingInputTrnLimitDataTable, used when the table is
        ''' serialized through XmlSerializer. It describes the table as a sequence of any number of
        ''' elements from the XSD namespace followed by a diffgram element, with two fixed
        ''' attributes naming the dataset namespace and the table type. As a side effect it makes
        ''' sure the dataset's own schema is present in xs, so that the returned type can be
        ''' resolved against it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is built here only to read its Namespace and its
            ' serializable schema; it holds no rows and is not returned.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs of 0 together with MaxOccurs of Decimal.MaxValue lets the XSD-namespace
            ' wildcard appear any number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must appear at least once; its MaxOccurs is left at the
            ' XmlSchemaAny default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the attribute to whatever namespace the dataset declares, so
            ' the type and the dataset schema agree on it.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingInputTrnLimitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is the schema that will be compared against the set and, if no candidate
            ' passes the comparison, added to it at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison runs only when the set already holds at least one schema for the same
            ' target namespace; otherwise control skips straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate is written
                    ' into s2 for comparison against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes from a longer
                        ' earlier candidate cannot remain after a shorter one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are passed over without reading any bytes;
                        ' only equal-length candidates reach the byte loop.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because Write left them at the end of
                            ' each stream.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the first pair
                            ' that differs or when s1 is exhausted. For example, with two 3-byte
                            ' streams whose first bytes differ, the first ReadByte pair advances
                            ' s1 to position 1 and the loop ends, so the check below sees 1
                            ' against a length of 3 and moves on to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the method early with the type, leaving
                            ' xs unchanged, so the dataset schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside the Try still runs the Finally block, so
                                ' both memory streams are closed on this path too.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the loop finishes, returns early or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the namespace or when no candidate passed the
            ' comparison; the dataset schema is added and the type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GenerateUPFeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenerateUPFeeRow)
        
        ''' <summary>
        ''' Cached references to the table's columns, one field per column. They stay Nothing until
        ''' InitVars looks the columns up by name, and every column property below returns them
        ''' directly.
        ''' </summary>
        Private columnManagementFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnAuditorFee As Global.System.Data.DataColumn
        
        Private columnCustodianFee As Global.System.Data.DataColumn
        
        Private columnBrokerageFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnOneDayCustodianFee As Global.System.Data.DataColumn
        
        Private columnOneDayMngRebate As Global.System.Data.DataColumn
        
        Private columnOneDayBrokerageFee As Global.System.Data.DataColumn
        
        Private columnOthCharges1Fee As Global.System.Data.DataColumn
        
        Private columnOthCharges2Fee As Global.System.Data.DataColumn
        
        Private columnLicenseFee As Global.System.Data.DataColumn
        
        Private columnGSTRevCharge As Global.System.Data.DataColumn
        
        Private columnGSTMngFee As Global.System.Data.DataColumn
        
        Private columnGSTTrusteeFee As Global.System.Data.DataColumn
        
        Private columnGSTAuditorFee As Global.System.Data.DataColumn
        
        Private columnGSTCustodianFee As Global.System.Data.DataColumn
        
        Private columnGSTBrokerageFee As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges2 As Global.System.Data.DataColumn
        
        Private columnGSTLicensesFee As Global.System.Data.DataColumn
        
        Private columnOthCharges3Fee As Global.System.Data.DataColumn
        
        Private columnAUMCharges1Fee As Global.System.Data.DataColumn
        
        Private columnAUMCharges2Fee As Global.System.Data.DataColumn
        
        Private columnGSTOthCharges3 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges1 As Global.System.Data.DataColumn
        
        Private columnGSTAUMCharges2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Default constructor. It names the table before initialization so the name is already set
        ''' while InitClass runs inside the BeginInit/EndInit bracket.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GenerateUPFee"
            ' BeginInit and EndInit bracket InitClass so that the initialization happens as one
            ' batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table that takes its settings from an existing table. It copies name,
        ''' prefix and minimum capacity, but no columns or rows. It expects table to belong to a
        ''' DataSet, because table.DataSet is read for each comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value; otherwise this table keeps its own default for that setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString form, which is the culture name, so two
            ' CultureInfo objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base constructor restores the columns from info, and
        ''' InitVars then points the cached fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields, so they yield Nothing if InitVars has not run
        ''' or if a column of that name is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagementFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagementFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayCustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneDayCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayMngRebateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneDayMngRebate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OneDayBrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneDayBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges1FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges1Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges2FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges2Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LicenseFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTMngFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTMngFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTTrusteeFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTTrusteeFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAuditorFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAuditorFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTCustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTBrokerageFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTBrokerageFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTLicensesFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTLicensesFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthCharges3FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthCharges3Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges1FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges1Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AUMCharges2FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUMCharges2Fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTOthCharges3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTOthCharges3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAUMCharges2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAUMCharges2
            End Get
        End Property
        
        ''' <summary>
        ''' Count simply reports Rows.Count. Browsable(False) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 fails inside Rows, and CType
        ''' throws InvalidCastException if the row at that index is not an sp_GenerateUPFeeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateUPFeeRow
            Get
                Return CType(Me.Rows(index),sp_GenerateUPFeeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenerateUPFeeRowChanging As sp_GenerateUPFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenerateUPFeeRowChanged As sp_GenerateUPFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenerateUPFeeRowDeleting As sp_GenerateUPFeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenerateUPFeeRowDeleted As sp_GenerateUPFeeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller has already built; DataRowCollection.Add rejects a row that
        ''' already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GenerateUPFeeRow(ByVal row As sp_GenerateUPFeeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call, then returns the new row to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GenerateUPFeeRow( _
                    ByVal ManagementFee As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal AuditorFee As Decimal,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal OneDayCustodianFee As Decimal,  _
                    ByVal OneDayMngRebate As Decimal,  _
                    ByVal OneDayBrokerageFee As Decimal,  _
                    ByVal OthCharges1Fee As Decimal,  _
                    ByVal OthCharges2Fee As Decimal,  _
                    ByVal LicenseFee As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal GSTMngFee As Decimal,  _
                    ByVal GSTTrusteeFee As Decimal,  _
                    ByVal GSTAuditorFee As Decimal,  _
                    ByVal GSTCustodianFee As Decimal,  _
                    ByVal GSTBrokerageFee As Decimal,  _
                    ByVal GSTOthCharges1 As Decimal,  _
                    ByVal GSTOthCharges2 As Decimal,  _
                    ByVal GSTLicensesFee As Decimal,  _
                    ByVal OthCharges3Fee As Decimal,  _
                    ByVal AUMCharges1Fee As Decimal,  _
                    ByVal AUMCharges2Fee As Decimal,  _
                    ByVal GSTOthCharges3 As Decimal,  _
                    ByVal GSTAUMCharges1 As Decimal,  _
                    ByVal GSTAUMCharges2 As Decimal) As sp_GenerateUPFeeRow
            ' NewRow gives a detached row carrying this table's schema; it joins the table only at
            ' the Rows.Add below.
            Dim rowsp_GenerateUPFeeRow As sp_GenerateUPFeeRow = CType(Me.NewRow,sp_GenerateUPFeeRow)
            ' ItemArray assigns values by position, so this array's order must match the column
            ' order. ManagementFee goes to index 0, LicenseFee to index 11 and GSTAUMCharges2 to
            ' index 26, which makes 27 values in all. If the columns were reordered, each value
            ' would land in whichever column now sits at its index.
            Dim columnValuesArray() As Object = New Object() {ManagementFee, TrusteeFee, AuditorFee, CustodianFee, BrokerageFee, MngRebate, OneDayCustodianFee, OneDayMngRebate, OneDayBrokerageFee, OthCharges1Fee, OthCharges2Fee, LicenseFee, GSTRevCharge, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1, GSTOthCharges2, GSTLicensesFee, OthCharges3Fee, AUMCharges1Fee, AUMCharges2Fee, GSTOthCharges3, GSTAUMCharges1, GSTAUMCharges2}
            rowsp_GenerateUPFeeRow.ItemArray = columnValuesArray
            ' The row is added before it is returned, so the caller gets a row that is already
            ' attached to this table.
            Me.Rows.Add(rowsp_GenerateUPFeeRow)
            Return rowsp_GenerateUPFeeRow
        End Function
        
        ''' <summary>
        ''' Clone copies the schema through the base class and then re-runs InitVars on the copy, so
        ''' the copy's column properties refer to its own columns rather than to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because the base Clone builds the copy through CreateInstance below,
            ' which returns this typed class.
            Dim cln As sp_GenerateUPFeeDataTable = CType(MyBase.Clone,sp_GenerateUPFeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding CreateInstance makes the base cloning and copying code produce an
            ' sp_GenerateUPFeeDataTable rather than a plain DataTable.
            Return New sp_GenerateUPFeeDataTable()
        End Function
        
        ''' <summary>
        ''' Refreshes every cached column field by name from the current Columns collection. It is
        ''' called after deserialization and after Clone, and it is safe to call again because it
        ''' only reassigns the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The DataColumnCollection string indexer returns Nothing for an unknown name, so a
            ' column that is renamed or removed leaves its field, and the matching property, as
            ' Nothing rather than raising an error here.
            Me.columnManagementFee = MyBase.Columns("ManagementFee")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnAuditorFee = MyBase.Columns("AuditorFee")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnOneDayCustodianFee = MyBase.Columns("OneDayCustodianFee")
            Me.columnOneDayMngRebate = MyBase.Columns("OneDayMngRebate")
            Me.columnOneDayBrokerageFee = MyBase.Columns("OneDayBrokerageFee")
            Me.columnOthCharges1Fee = MyBase.Columns("OthCharges1Fee")
            Me.columnOthCharges2Fee = MyBase.Columns("OthCharges2Fee")
            Me.columnLicenseFee = MyBase.Columns("LicenseFee")
            Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
            Me.columnGSTMngFee = MyBase.Columns("GSTMngFee")
            Me.columnGSTTrusteeFee = MyBase.Columns("GSTTrusteeFee")
            Me.columnGSTAuditorFee = MyBase.Columns("GSTAuditorFee")
            Me.columnGSTCustodianFee = MyBase.Columns("GSTCustodianFee")
            Me.columnGSTBrokerageFee = MyBase.Columns("GSTBrokerageFee")
            Me.columnGSTOthCharges1 = MyBase.Columns("GSTOthCharges1")
            Me.columnGSTOthCharges2 = MyBase.Columns("GSTOthCharges2")
            Me.columnGSTLicensesFee = MyBase.Columns("GSTLicensesFee")
            Me.columnOthCharges3Fee = MyBase.Columns("OthCharges3Fee")
            Me.columnAUMCharges1Fee = MyBase.Columns("AUMCharges1Fee")
            Me.columnAUMCharges2Fee = MyBase.Columns("AUMCharges2Fee")
            Me.columnGSTOthCharges3 = MyBase.Columns("GSTOthCharges3")
            Me.columnGSTAUMCharges1 = MyBase.Columns("GSTAUMCharges1")
            ' This lookup covers the last of the 27 columns, in the same order as the fields above
            ' and as the value array built in Addsp_GenerateUPFeeRow.
            Me.columnGSTAUMCharges2 = MyBase.Columns("GSTAUMCharges2")
        End Sub
        
    End Class
    
End Class
End Namespace
