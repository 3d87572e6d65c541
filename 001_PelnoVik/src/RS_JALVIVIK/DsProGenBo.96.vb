' Adds typed row-event relaying and XML schema support to one stored-procedure result table, and
' declares the column set, constructors and typed accessors of a second, position-holding result
' table, both nested in the DsProGenBo DataSet. The first table's four row hooks let the base
' DataTable do its own work first, then raise a matching typed event with the row cast to the
' table's row class. Its GetTypedTableSchema describes the table as an XSD-any sequence followed
' by a DiffGram element, and adds the DataSet's schema to the caller's XmlSchemaSet only if no
' byte-identical copy is already registered. The second table keeps one private DataColumn field
' per result column, exposed through read-only properties. Its public constructor runs InitClass
' between BeginInit and EndInit, and its serialization constructor calls InitVars after the base
' has restored the table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UpdateBNDStagePdfHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateBNDStagePdfHstRow)
            
            ''' <summary>
            ''' Calls the base first, so the untyped RowChanged event and DataTable's own
            ''' bookkeeping finish before typed subscribers see the change. The Nothing check on the
            ''' backing delegate means no event-args object is built when no one listens. The CType
            ''' cast throws InvalidCastException if a row of another class ever reaches this table,
            ''' and e.Action (Add, Change, Commit, Rollback and so on) is passed through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_UpdateBNDStagePdfHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowChanged(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same relay pattern as OnRowChanged, but runs before the change is applied. The base
            ''' raises the untyped RowChanging first, and the typed handlers then get the row while
            ''' it still holds its pre-change values, with the same Action the base reported.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateBNDStagePdfHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowChanging(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row has been marked Deleted. Typed handlers that read a column's
            ''' current value here get DeletedRowInaccessibleException; only the Original version is
            ''' readable. Reversing the order so typed handlers ran before the base call would let
            ''' them see a row that DataTable has not finished processing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowDeleted(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, so handlers can still read the row's current
            ''' values. The base call comes first, so untyped RowDeleting subscribers always run
            ''' before typed ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateBNDStagePdfHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateBNDStagePdfHstRowDeleting(Me, New sp_UpdateBNDStagePdfHstRowChangeEvent(CType(e.Row,sp_UpdateBNDStagePdfHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so the table
            ''' keeps no record of it and a later adapter update sends no delete for it. Callers
            ''' that need a database delete must call Delete on the row instead. Passing a row that
            ''' is not in this table makes Rows.Remove throw ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateBNDStagePdfHstRow(ByVal row As sp_UpdateBNDStagePdfHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized on its own, and
            ''' registers the whole DataSet schema in xs as a side effect. The returned type is a
            ''' sequence of any number of lax XSD-namespace elements (the inline schema) followed by
            ''' exactly one lax DiffGram element (the data). It also carries two fixed attributes
            ''' that tie it to the DataSet namespace and to this table's type name. Calling it twice
            ''' with the same set adds the DataSet schema only once, because of the byte comparison
            ''' below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema; no data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline-schema part
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements when their schema is known and skips
                ' them otherwise, so an unknown inline schema does not fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one DiffGram element is
                ' required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the DataSet's namespace lets a reader check that the XML
                ' belongs to this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UpdateBNDStagePdfHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that gets compared against xs and added to it if it is not
                ' there yet.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison only runs when xs already holds at least one schema for the same
                ' target namespace. Otherwise control falls straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1. Each candidate is written to
                        ' s2 and compared against it, so equality means identical serialized
                        ' bytes, not just the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so truncating it first keeps bytes
                            ' from a longer earlier schema from being left behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are still at their end after writing, so they are
                                ' rewound before being read.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and stops at the first
                                ' mismatch or at the end of s1. For example, with two 500-byte
                                ' schemas that first differ at index 119, both reads advance to
                                ' position 120, the condition fails, and 120 <> 500, so the next
                                ' candidate is tried. Two identical schemas leave Position at 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the method
                                ' returns without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return inside the loop too, so both
                        ' memory streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or none of them matched byte
                ' for byte. The DataSet schema is then added, and the same type object is returned
                ' either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn for one result column and backs the
            ''' read-only Column property of the same name. The constructors bind them through
            ''' InitClass or InitVars, and the typed row class and callers reach columns through the
            ''' properties rather than by name lookup.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columniCalcMethod As Global.System.Data.DataColumn
            
            Private columnBasis As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnfIntRate As Global.System.Data.DataColumn
            
            Private columnPaymentFormula As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnValMethod As Global.System.Data.DataColumn
            
            Private columnDerTypeDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass so the columns are built under the final name.
            ''' BeginInit and EndInit bracket InitClass so DataTable defers constraint and
            ''' expression setup until every column exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentGENHolding"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an existing untyped table. It copies table-level settings
            ''' only, not columns or rows. CaseSensitive, Locale and Namespace are copied only when
            ''' the source table overrides its DataSet's value; otherwise this table keeps its own
            ''' defaults. The source must belong to a DataSet, because table.DataSet is dereferenced
            ''' without a Nothing check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores schema and rows from the serialized data. InitVars
            ''' then reattaches the column fields to the restored columns, and skipping it would
            ''' leave every Column property returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This and each following Column property return the cached field without any lookup.
            ''' They return whatever the constructor's init step stored, so a rename in the schema
            ''' must be matched there, not here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' The value is returned as the DataColumn object, not the cell value. Per-row
                    ' values go through the typed row class.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' The property name mirrors the result column name as it stands, so code that
                    ' builds Select filter strings can use LCDColumn.ColumnName instead of
                    ' repeating the text.
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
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
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentFormulaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentFormula
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows in the Deleted state until AcceptChanges runs, so this
            ''' count can be larger than the number of rows whose values can be read.
            ''' Browsable(False) hides it from designers and property grids.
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
            ''' Indexes the raw Rows collection, so an index of Count or more, or a negative one,
            ''' throws IndexOutOfRangeException. A row marked Deleted is still returned, and reading
            ''' its current values then throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared with the typed handler delegate so subscribers receive the row already cast
            ''' to the table's row class, along with the change Action, before the change is
            ''' applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change has been applied, with the same typed row and Action the base
            ''' DataTable reported in its untyped RowChanged event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row of this table is marked Deleted, while its current values can
            ''' still be read by the handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
