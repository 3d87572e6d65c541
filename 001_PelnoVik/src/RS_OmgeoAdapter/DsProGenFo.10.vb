' Supplies two typed DataTable classes of the DsProGenFo DataSet, with typed change events, row
' add and remove helpers, and an XML schema provider used during serialization.
' CTMMatchedTradeRptDataTable builds its eighteen columns once in InitClass, which the public
' constructor calls, and caches each DataColumn in a field. The deserialization constructor and
' Clone call InitVars instead, which rebinds those fields by name to columns that already exist.
' Rows are created with NewCTMMatchedTradeRptRow, or filled by position from an object array whose
' order must match the column order in InitClass. GetTypedTableSchema describes a table as a
' wildcard sequence and registers the owning dataset's schema in the caller's schema set unless a
' matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCTMPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
            
            ''' <summary>
            ''' Relays the base RowDeleted notification as the typed FoCTMPositionTrnRowDeleted
            ''' event, so subscribers receive the row already cast to FoCTMPositionTrnRow, together
            ''' with the DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowDeleted event run
                ' before the typed event is raised.
                MyBase.OnRowDeleted(e)
                ' FoCTMPositionTrnRowDeletedEvent is the delegate field Visual Basic keeps behind
                ' the event. It is Nothing while no handler is attached, and in that case no event
                ' args are built and no cast is made.
                If (Not (Me.FoCTMPositionTrnRowDeletedEvent) Is Nothing) Then
                    ' The cast throws InvalidCastException if the row is not a
                    ' FoCTMPositionTrnRow, so rows of this table are expected to be of that typed
                    ' class.
                    RaiseEvent FoCTMPositionTrnRowDeleted(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same relay as OnRowDeleted, but for RowDeleting, which fires before the row is
            ''' deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base first, then typed, matching the order in OnRowDeleted, so untyped
                ' subscribers are always notified before typed ones.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMPositionTrnRowDeleting(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it Deleted, so no
            ''' pending deletion is left for a data adapter to send to a data source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the schema type the XML serializer uses for this table. As a side effect, it
            ''' adds the DsProGenFo dataset schema to xs unless it finds a schema under the same
            ''' target namespace that the byte comparison below accepts as matching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type holds no column definitions: its content is the two wildcards
                ' built below, and the table layout itself lives in the dataset schema that is
                ' registered in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is built only to read its Namespace and its serializable schema.
                ' It is not used for anything else.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard admits any number of elements, including none, from the XML
                ' Schema namespace, processed laxly so that content without a known declaration is
                ' not rejected.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace. MaxOccurs
                ' keeps its default of 1, so exactly one such element is allowed.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed-value attributes record the dataset namespace and the table class name in
                ' the schema type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCTMPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable yields the whole dataset schema. Its target namespace
                ' decides which schemas in xs are compared against it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing under that namespace, the comparison is skipped and the
                ' schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is then
                        ' serialized into s2 and compared with it.
                        dsSchema.Write(s1)
                        ' Every schema that xs holds under the target namespace is checked in
                        ' turn; the first one accepted ends the method.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate, so bytes from an
                            ' earlier, longer schema cannot remain after a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            ' For example, a 4,000-byte candidate compared with a 4,100-byte
                            ' dataset schema is skipped at once.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body because the condition does the work: each
                                ' test reads one byte from each stream, advancing both positions.
                                ' The loop stops at the end of s1 or after the first pair of
                                ' unequal bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. For example, three
                                ' equal bytes move s1.Position from 0 to 3, which equals
                                ' s1.Length, so the method returns without adding another copy of
                                ' the schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' from inside the loop or falls through, because a Return inside Try still
                        ' runs it.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema under the namespace, or had some but none was
                ' accepted. In the second case, xs ends up holding more than one schema for the
                ' same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class CTMMatchedTradeRptDataTable
            Inherits Global.System.Data.TypedTableBase(Of CTMMatchedTradeRptRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn that InitClass created or that InitVars
            ''' found, so the typed column properties can return it without a lookup by name. All
            ''' fields stay Nothing until one of those two methods runs.
            ''' </summary>
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnSource As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnDealPrice As Global.System.Data.DataColumn
            
            Private columnAllocationQuantity As Global.System.Data.DataColumn
            
            Private columnAllocationGrossProceed As Global.System.Data.DataColumn
            
            Private columnAllocationCommission As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnGST As Global.System.Data.DataColumn
            
            Private columnOtherFee As Global.System.Data.DataColumn
            
            Private columnAllocationNetProceed As Global.System.Data.DataColumn
            
            Private columnValidatedDate As Global.System.Data.DataColumn
            
            Private columnValidatedBy As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty standalone table: the name is set first, then InitClass creates the
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "CTMMatchedTradeRpt"
                ' BeginInit and EndInit mark the column setup as a single initialization of the
                ' table, so InitClass must stay between them.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another DataTable without creating any columns, so
            ''' the column fields remain Nothing after this constructor. table.DataSet is read
            ''' without a check, so the source table must belong to a dataset or a
            ''' NullReferenceException follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its own dataset. Otherwise this table keeps its default, which
                ' follows whatever dataset it is later added to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct CultureInfo objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, without any comparison
                ' against the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' On the deserialization path, the base constructor restores the columns from the
            ''' serialized data. InitVars, not InitClass, therefore binds the fields; InitClass
            ''' would try to add columns whose names already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field, which is Nothing if neither InitClass
            ''' nor InitVars has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSource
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
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' DealPrice is the only Double column; the quantity and amount columns are Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationQuantityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationQuantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationCommissionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationCommission
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAllocationNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidatedBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property browsers. Rows.Count includes rows marked
            ''' Deleted whose changes have not yet been accepted.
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
            ''' The default indexer lets callers write table(i). An index outside 0 to Count - 1
            ''' raises the exception thrown by the Rows collection, and the cast expects every row
            ''' to be a CTMMatchedTradeRptRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CTMMatchedTradeRptRow
                Get
                    Return CType(Me.Rows(index),CTMMatchedTradeRptRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowChanging As CTMMatchedTradeRptRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowChanged As CTMMatchedTradeRptRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowDeleting As CTMMatchedTradeRptRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowDeleted As CTMMatchedTradeRptRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already built by NewCTMMatchedTradeRptRow. Rows.Add rejects a row that
            ''' belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddCTMMatchedTradeRptRow(ByVal row As CTMMatchedTradeRptRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Values are placed by position, so the
            ''' parameter order must stay the same as the column order in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddCTMMatchedTradeRptRow(ByVal CPName As String, ByVal Source As String, ByVal qStockCode As String, ByVal StockName As String, ByVal SettCurrency As String, ByVal DealPrice As Double, ByVal AllocationQuantity As Decimal, ByVal AllocationGrossProceed As Decimal, ByVal AllocationCommission As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal GST As Decimal, ByVal OtherFee As Decimal, ByVal AllocationNetProceed As Decimal, ByVal ValidatedDate As Date, ByVal ValidatedBy As String, ByVal TradeDate As Date, ByVal SettleDate As Date) As CTMMatchedTradeRptRow
                Dim rowCTMMatchedTradeRptRow As CTMMatchedTradeRptRow = CType(Me.NewRow,CTMMatchedTradeRptRow)
                ' For example, DealPrice is sixth in the array, at index 5, and lands in the
                ' DealPrice column because that was the sixth column added in InitClass. Swapping
                ' two arguments here would put a value in the wrong column or fail its type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {CPName, Source, qStockCode, StockName, SettCurrency, DealPrice, AllocationQuantity, AllocationGrossProceed, AllocationCommission, ClearingFee, StampDuty, GST, OtherFee, AllocationNetProceed, ValidatedDate, ValidatedBy, TradeDate, SettleDate}
                ' The values are assigned while the row is still detached, which is why the
                ' read-only columns accept them. A string longer than its column's MaxLength, such
                ' as a four-character SettCurrency, is rejected at this point.
                rowCTMMatchedTradeRptRow.ItemArray = columnValuesArray
                ' The row is added only after it is filled, so a failure above leaves the table
                ' without the new row.
                Me.Rows.Add(rowCTMMatchedTradeRptRow)
                Return rowCTMMatchedTradeRptRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone obtains the new table through CreateInstance and copies the schema
                ' but not the rows into it. InitVars then rebinds the cached fields to the columns
                ' the clone actually holds.
                Dim cln As CTMMatchedTradeRptDataTable = CType(MyBase.Clone,CTMMatchedTradeRptDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone produce an instance of this typed class rather than a plain
                ' DataTable.
                Return New CTMMatchedTradeRptDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name. A column missing from the table leaves its field
            ''' Nothing, because the column collection's name indexer returns Nothing for unknown
            ''' names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnSource = MyBase.Columns("Source")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnDealPrice = MyBase.Columns("DealPrice")
                Me.columnAllocationQuantity = MyBase.Columns("AllocationQuantity")
                Me.columnAllocationGrossProceed = MyBase.Columns("AllocationGrossProceed")
                Me.columnAllocationCommission = MyBase.Columns("AllocationCommission")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnGST = MyBase.Columns("GST")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnAllocationNetProceed = MyBase.Columns("AllocationNetProceed")
                Me.columnValidatedDate = MyBase.Columns("ValidatedDate")
                Me.columnValidatedBy = MyBase.Columns("ValidatedBy")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
            End Sub
            
            ''' <summary>
            ''' Defines the schema as eighteen columns in a fixed order that
            ''' AddCTMMatchedTradeRptRow depends on, each with no expression and mapped to an XML
            ''' element. Read-only flags and length limits follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSource)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                ' DealPrice uses Double, the quantity and money columns use Decimal, and
                ' ValidatedDate, TradeDate and SettleDate use Date.
                Me.columnDealPrice = New Global.System.Data.DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealPrice)
                Me.columnAllocationQuantity = New Global.System.Data.DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationQuantity)
                Me.columnAllocationGrossProceed = New Global.System.Data.DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationGrossProceed)
                Me.columnAllocationCommission = New Global.System.Data.DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationCommission)
                Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGST)
                Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnAllocationNetProceed = New Global.System.Data.DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAllocationNetProceed)
                Me.columnValidatedDate = New Global.System.Data.DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidatedDate)
                Me.columnValidatedBy = New Global.System.Data.DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidatedBy)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                ' Every column is ReadOnly, so values can be set only before a row is added to the
                ' table; changing a value afterwards raises an exception.
                Me.columnCPName.ReadOnly = true
                ' MaxLength applies to the string columns only: 150 for CPName, 8 for Source, 50
                ' for qStockCode, StockName and ValidatedBy, and 3 for SettCurrency.
                Me.columnCPName.MaxLength = 150
                Me.columnSource.ReadOnly = true
                Me.columnSource.MaxLength = 8
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 50
                Me.columnSettCurrency.ReadOnly = true
                Me.columnSettCurrency.MaxLength = 3
                Me.columnDealPrice.ReadOnly = true
                Me.columnAllocationQuantity.ReadOnly = true
                Me.columnAllocationGrossProceed.ReadOnly = true
                Me.columnAllocationCommission.ReadOnly = true
                Me.columnClearingFee.ReadOnly = true
                Me.columnStampDuty.ReadOnly = true
                Me.columnGST.ReadOnly = true
                Me.columnOtherFee.ReadOnly = true
                Me.columnAllocationNetProceed.ReadOnly = true
                Me.columnValidatedDate.ReadOnly = true
                Me.columnValidatedBy.ReadOnly = true
                Me.columnValidatedBy.MaxLength = 50
                Me.columnTradeDate.ReadOnly = true
                Me.columnSettleDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row shaped by this table's columns. The caller sets its values
            ''' and then passes it to AddCTMMatchedTradeRptRow, and the cast fails if NewRow returns
            ''' any other row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewCTMMatchedTradeRptRow() As CTMMatchedTradeRptRow
                Return CType(Me.NewRow,CTMMatchedTradeRptRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
