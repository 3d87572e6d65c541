' Holds two typed DataTable classes nested in the DsProGenBo dataset: an XML schema provider for
' the retained-profit table, and the v_LorvoVexDailyTBMst table with typed column accessors, row
' add and lookup helpers, and cloning. The schema provider builds a wrapper schema type and
' registers the dataset's own schema in the caller's schema set, skipping the registration when an
' identical schema is already there. The v_LorvoVexDailyTBMst table caches its DataColumn objects
' in fields that the typed properties and rows read. Every path that creates a table (the
' constructors, deserialization and Clone) must run InitVars afterwards, or the cached fields stay
' Nothing or keep pointing at another table's columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            
            ''' <summary>
            ''' Serves as the XML serialization schema provider for the table. It describes the
            ''' table as a sequence of any-XSD content plus one diffgram element, with fixed
            ''' attributes that name the dataset namespace and the table type. It then makes sure
            ''' the dataset schema is in xs and returns the wrapper type whichever branch runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how an unbounded wildcard is
                ' written in the schema object model, so any number of XSD elements, including
                ' none, may appear.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once, and MaxOccurs keeps its default
                ' of 1. Lax processing validates the content only where a matching schema is
                ' known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value ties the serialized table to the namespace of the
                ' dataset that owns it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's complete schema is what gets registered in xs, not just this
                ' table's part of it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds a schema for the dataset's
                ' target namespace. Otherwise the code falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' The streams are closed in Finally, so both are released on the early Return
                    ' inside the loop as well as on an exception.
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace, so each one is
                        ' serialized and compared in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, and truncating it stops bytes left
                            ' over from a longer earlier schema from affecting this comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check rejects most non-matching schemas cheaply before any
                            ' byte-by-byte work. Both streams are then rewound, because Write left
                            ' them at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, which advances both
                                ' positions. The loop stops at the end of s1 or at the first pair
                                ' of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the wrapper
                                ' type is returned without adding a second copy of the dataset
                                ' schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no existing schema compared equal,
                ' so the dataset schema is added to the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_LorvoVexDailyTBMstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexDailyTBMstRow)
            
            ''' <summary>
            ''' Builds an empty standalone table. BeginInit and EndInit bracket InitClass so that
            ''' the column setup runs as one initialization step before the table is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, so the table already carries its final
                ' name while its columns are built.
                Me.TableName = "v_LorvoVexDailyTBMst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable. Columns and rows are not
            ''' copied here. The table passed in must belong to a DataSet, because its DataSet's
            ''' properties are read without a Nothing check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Otherwise this table keeps inheriting those
                ' settings from whatever dataset it is placed in.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form (the culture name), so two different
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are per-table
                ' settings with nothing to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base class rebuilds the columns and rows from the
            ''' serialized data, and InitVars then binds the cached column fields to those rebuilt
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every column property below, this returns the field that InitVars cached. It is
            ''' Nothing if InitVars has not run or if no column named TBDate exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            ''' <summary>
            ''' DebitAmt, CreditAmt and SumDRCR are each read from their own column. Nothing here
            ''' derives one amount from the others, so whatever value a row was given is what it
            ''' holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDRCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSumDRCR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrpDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrpDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp1Desc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp2DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp2Desc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuationGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValuationGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' NAV is a separate Decimal column on every row, independent of the debit and credit
            ''' amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same number as Rows.Count. Browsable(false) hides it from property grids
            ''' and designers.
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
            ''' Default property, so table(i) returns the i-th row already cast to the typed row
            ''' class. An index outside 0 to Count-1 makes Rows throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexDailyTBMstRow
                Get
                    Return CType(Me.Rows(index),v_LorvoVexDailyTBMstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one typed handler type,
            ''' v_LorvoVexDailyTBMstRowChangeEventHandler, so subscribers receive typed rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexDailyTBMstRowChanging As v_LorvoVexDailyTBMstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexDailyTBMstRowChanged As v_LorvoVexDailyTBMstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexDailyTBMstRowDeleting As v_LorvoVexDailyTBMstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexDailyTBMstRowDeleted As v_LorvoVexDailyTBMstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built, which must have come from this table's NewRow. A
            ''' row owned by another table, or already in this one, is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row from one argument per column and appends it to the table, returning
            ''' the attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexDailyTBMstRow( _
                        ByVal TBDate As Date,  _
                        ByVal GLCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal ShortGL As String,  _
                        ByVal DebitAmt As Decimal,  _
                        ByVal CreditAmt As Decimal,  _
                        ByVal SumDRCR As Decimal,  _
                        ByVal qRptGrpID As String,  _
                        ByVal RptGrpDesc As String,  _
                        ByVal qRptGrp1ID As String,  _
                        ByVal RptGrp1Desc As String,  _
                        ByVal qRptGrp2ID As String,  _
                        ByVal RptGrp2Desc As String,  _
                        ByVal TBType As String,  _
                        ByVal Description As String,  _
                        ByVal ValuationGL As Boolean,  _
                        ByVal UTFlag As Short,  _
                        ByVal FundCurrency As String,  _
                        ByVal qManagerCode As String,  _
                        ByVal FundDesc As String,  _
                        ByVal FundName As String,  _
                        ByVal NAV As Decimal,  _
                        ByVal CashFlag As Short) As v_LorvoVexDailyTBMstRow
                ' NewRow returns the typed row class because the table is typed, so the CType cast
                ' succeeds.
                Dim rowv_LorvoVexDailyTBMstRow As v_LorvoVexDailyTBMstRow = CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
                ' The values are placed in the table's column ordinal order, which matches the
                ' order used in InitVars. ItemArray assigns by position, so changing the parameter
                ' order or the column order would silently put values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, SumDRCR, qRptGrpID, RptGrpDesc, qRptGrp1ID, RptGrp1Desc, qRptGrp2ID, RptGrp2Desc, TBType, Description, ValuationGL, UTFlag, FundCurrency, qManagerCode, FundDesc, FundName, NAV, CashFlag}
                ' Assigning ItemArray converts each value to its column's type and throws if a
                ' value cannot be converted, in which case the row is never added.
                rowv_LorvoVexDailyTBMstRow.ItemArray = columnValuesArray
                ' Adding the row enforces the table's constraints. If a primary key on TBDate and
                ' GLCode is defined, a second row with the same pair is rejected with a constraint
                ' error.
                Me.Rows.Add(rowv_LorvoVexDailyTBMstRow)
                Return rowv_LorvoVexDailyTBMstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-part key made of TBDate and GLCode, in that order. It
            ''' returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As v_LorvoVexDailyTBMstRow
                ' Rows.Find matches the array against the table's primary key columns by position.
                ' For example, FindByTBDateGLCode(someDate, "1000") searches for the key
                ' {someDate, "1000"}. If the table has no primary key, Find throws instead of
                ' returning Nothing.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),v_LorvoVexDailyTBMstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure but not the rows, and it builds the copy
                ' through CreateInstance, so the cast to the typed table succeeds. InitVars then
                ' re-reads the columns by name, so the clone's fields refer to its own columns
                ' rather than this table's.
                Dim cln As v_LorvoVexDailyTBMstDataTable = CType(MyBase.Clone,v_LorvoVexDailyTBMstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed subclass here lets base operations such as Clone produce a
                ' v_LorvoVexDailyTBMstDataTable rather than a plain DataTable.
                Return New v_LorvoVexDailyTBMstDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field by looking the column up by name. An unknown
            ''' name yields Nothing rather than an error, so a renamed column leaves its typed
            ''' property returning Nothing. This must run after every path that creates or replaces
            ''' the columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnSumDRCR = MyBase.Columns("SumDRCR")
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnRptGrpDesc = MyBase.Columns("RptGrpDesc")
                Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
                Me.columnRptGrp1Desc = MyBase.Columns("RptGrp1Desc")
                Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
                Me.columnRptGrp2Desc = MyBase.Columns("RptGrp2Desc")
                Me.columnTBType = MyBase.Columns("TBType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnValuationGL = MyBase.Columns("ValuationGL")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnCashFlag = MyBase.Columns("CashFlag")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
