' Completes the row-deletion events and XML schema provider of the FoCTMPositionTrn table, then
' defines the CTMMatchedTradeRpt table of the DsProGenFo dataset with eighteen typed, read-only
' columns. A new table runs InitClass between BeginInit and EndInit, which creates the columns and
' stores each one in a private field. The serialization constructor and Clone get their columns
' elsewhere, so they call InitVars to find the columns again by name. The column properties, the
' indexer and the Add overloads all read those fields and the base Rows collection. The value
' array in the Add overload only works because it lists values in the same order that InitClass
' adds the columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits TypedTableBase(Of FoCTMPositionTrnRow)
        
        ''' <summary>
        ''' Calls the base method first so that handlers of the plain DataTable.RowDeleted event run
        ''' before the typed event. It then wraps the row in a FoCTMPositionTrnRowChangeEvent and
        ''' passes on the same Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' FoCTMPositionTrnRowDeletedEvent is the hidden delegate field Visual Basic creates
            ' for the event, so this check skips the event object and the cast when nobody has
            ' subscribed.
            If (Not (Me.FoCTMPositionTrnRowDeletedEvent) Is Nothing) Then
                ' The CType assumes that every row in this table is a FoCTMPositionTrnRow; a row
                ' of another type would throw an InvalidCastException here.
                RaiseEvent FoCTMPositionTrnRowDeleted(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row's state changes. As in OnRowDeleted, the base handlers run first and
        ''' the typed event is raised only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCTMPositionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCTMPositionTrnRowDeleting(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, which is the same as Delete
        ''' followed by AcceptChanges. No pending delete remains, so a later adapter update will not
        ''' send a delete for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table and makes sure the dataset's own schema is in
        ''' xs. The type's content is any number of elements from the XSD namespace, followed by at
        ''' least one element from the diffgram namespace. Two fixed attributes carry the dataset
        ''' namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded maxOccurs is written in the schema object
            ' model, so any number of XSD elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs stays at its default of 1, so exactly one element from the diffgram
            ' namespace is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means the serialized table must name the same namespace as a fresh
            ' DsProGenFo.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCTMPositionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs only when no schema already in xs under the same
            ' target namespace passes the byte comparison below. This stops repeated calls from
            ' adding duplicate copies.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema written once, and s2 is reused to hold each schema
                ' under the same target namespace.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so each of them is written
                    ' out and compared in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of an earlier, longer schema
                        ' from staying behind and spoiling the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match, for example 1200 bytes against 1180 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has an empty body; the condition itself reads one byte from
                            ' each stream per pass and stops at the end of s1 or at the first
                            ' unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns the
                            ' type without adding the dataset schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return at 87 as well as on exceptions, so both memory
                    ' streams are closed on every exit from the Try block.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this target namespace or none passed the
            ' comparison. The dataset schema is added before the type is returned.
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
        Inherits TypedTableBase(Of CTMMatchedTradeRptRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass for a new table, or by InitVars after
        ''' deserialization or Clone. Until one of these has run, the matching property returns
        ''' Nothing.
        ''' </summary>
        Private columnCPName As DataColumn
        
        Private columnSource As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnDealPrice As DataColumn
        
        Private columnAllocationQuantity As DataColumn
        
        Private columnAllocationGrossProceed As DataColumn
        
        Private columnAllocationCommission As DataColumn
        
        Private columnClearingFee As DataColumn
        
        Private columnStampDuty As DataColumn
        
        Private columnGST As DataColumn
        
        Private columnOtherFee As DataColumn
        
        Private columnAllocationNetProceed As DataColumn
        
        Private columnValidatedDate As DataColumn
        
        Private columnValidatedBy As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnSettleDate As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so that the column definitions are applied as
        ''' one batch once EndInit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CTMMatchedTradeRpt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but creates no columns. CaseSensitive,
        ''' Locale and Namespace are copied only when the source table differs from its dataset, so
        ''' otherwise they follow the dataset this table joins. The source table must belong to a
        ''' DataSet, or reading table.DataSet throws a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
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
        ''' The base constructor rebuilds the columns from the serialized data, and InitVars then
        ''' binds the private fields to those columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following column properties return the stored DataColumn, so callers can
        ''' use it as a typed key for row access or expressions instead of a column name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNameColumn() As DataColumn
            Get
                Return Me.columnCPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationQuantityColumn() As DataColumn
            Get
                Return Me.columnAllocationQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationGrossProceedColumn() As DataColumn
            Get
                Return Me.columnAllocationGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationCommissionColumn() As DataColumn
            Get
                Return Me.columnAllocationCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTColumn() As DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AllocationNetProceedColumn() As DataColumn
            Get
                Return Me.columnAllocationNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedDateColumn() As DataColumn
            Get
                Return Me.columnValidatedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidatedByColumn() As DataColumn
            Get
                Return Me.columnValidatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from designer property grids; the value is just the base
        ''' Rows.Count.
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
        ''' A typed indexer over Rows. An index outside 0 to Count-1 throws an
        ''' IndexOutOfRangeException from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As CTMMatchedTradeRptRow
            Get
                Return CType(Me.Rows(index),CTMMatchedTradeRptRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-change events. Subscribers receive CTMMatchedTradeRptRow instances without
        ''' having to cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CTMMatchedTradeRptRowChanging As CTMMatchedTradeRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CTMMatchedTradeRptRowChanged As CTMMatchedTradeRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CTMMatchedTradeRptRowDeleting As CTMMatchedTradeRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CTMMatchedTradeRptRowDeleted As CTMMatchedTradeRptRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewCTMMatchedTradeRptRow on this table; a row that already
        ''' belongs to another table makes Rows.Add throw an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCTMMatchedTradeRptRow(ByVal row As CTMMatchedTradeRptRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills all eighteen columns by position and adds it to the table in one
        ''' call. The parameters must stay in InitClass column order, because ItemArray assigns by
        ''' index and ignores names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCTMMatchedTradeRptRow(ByVal CPName As String, ByVal Source As String, ByVal qStockCode As String, ByVal StockName As String, ByVal SettCurrency As String, ByVal DealPrice As Double, ByVal AllocationQuantity As Decimal, ByVal AllocationGrossProceed As Decimal, ByVal AllocationCommission As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal GST As Decimal, ByVal OtherFee As Decimal, ByVal AllocationNetProceed As Decimal, ByVal ValidatedDate As Date, ByVal ValidatedBy As String, ByVal TradeDate As Date, ByVal SettleDate As Date) As CTMMatchedTradeRptRow
            Dim rowCTMMatchedTradeRptRow As CTMMatchedTradeRptRow = CType(Me.NewRow,CTMMatchedTradeRptRow)
            ' The order must match InitClass exactly; for example, DealPrice is the sixth value
            ' and lands in column index 5, which is the Double column. Swapping two Decimal fees
            ' would compile and silently store them in each other's columns.
            Dim columnValuesArray() As Object = New Object() {CPName, Source, qStockCode, StockName, SettCurrency, DealPrice, AllocationQuantity, AllocationGrossProceed, AllocationCommission, ClearingFee, StampDuty, GST, OtherFee, AllocationNetProceed, ValidatedDate, ValidatedBy, TradeDate, SettleDate}
            rowCTMMatchedTradeRptRow.ItemArray = columnValuesArray
            ' Adding the row checks the constraints and MaxLength limits and raises the row-change
            ' events. A too-long string, such as a four-character SettCurrency, causes an
            ' exception here or at 369.
            Me.Rows.Add(rowCTMMatchedTradeRptRow)
            Return rowCTMMatchedTradeRptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, but leaves
            ' the typed column fields of that instance empty. InitVars must run, or the clone's
            ' column properties would return Nothing.
            Dim cln As CTMMatchedTradeRptDataTable = CType(MyBase.Clone,CTMMatchedTradeRptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Overriding this lets base operations such as Clone produce the typed table instead
            ' of a plain DataTable.
            Return New CTMMatchedTradeRptDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name in the existing Columns collection. A name that is missing,
        ''' for example in a table deserialized from an older schema, leaves that field Nothing
        ''' without raising an error.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this exact order, which the ItemArray in the Add overload
            ' depends on. MappingType.Element makes each column serialize as an XML child element
            ' rather than an attribute.
            Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnSource = New DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnDealPrice = New DataColumn("DealPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealPrice)
            Me.columnAllocationQuantity = New DataColumn("AllocationQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationQuantity)
            Me.columnAllocationGrossProceed = New DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationGrossProceed)
            Me.columnAllocationCommission = New DataColumn("AllocationCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationCommission)
            Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnGST = New DataColumn("GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnAllocationNetProceed = New DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllocationNetProceed)
            Me.columnValidatedDate = New DataColumn("ValidatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedDate)
            Me.columnValidatedBy = New DataColumn("ValidatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidatedBy)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            ' Every column is marked read-only, and string columns get length limits. For example,
            ' SettCurrency allows at most 3 characters, so a 4-character value is rejected when it
            ' is assigned.
            Me.columnCPName.ReadOnly = true
            Me.columnCPName.MaxLength = 150
            Me.columnSource.ReadOnly = true
            Me.columnSource.MaxLength = 8
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
            Me.columnSettCurrency.ReadOnly = true
            ' Only the six string columns get a MaxLength; the Double, Decimal and Date columns
            ' have no length limit.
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
        ''' Returns a detached row with this table's schema. The row is not part of Rows and fires
        ''' no add events until it is passed to AddCTMMatchedTradeRptRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCTMMatchedTradeRptRow() As CTMMatchedTradeRptRow
            Return CType(Me.NewRow,CTMMatchedTradeRptRow)
        End Function
        
    End Class
    
End Class
End Namespace
