' Defines typed in-memory tables nested inside the DsProGenGST DataSet. The first table holds fund
' expense rows keyed by qPaymentID, and it provides typed column accessors, row creation and
' lookup, cloning, typed change events and an XML schema provider. InitClass builds the columns
' and constraints, and InitVars later re-reads the column fields by name, for example on a clone.
' The order in which InitClass adds the columns fixes the slot order that the value-list add
' method relies on. The second table's column fields and constructor follow.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetFundExpenses4TranApprovalDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFundExpenses4TranApprovalRow)
            
            ''' <summary>
            ''' Returns the cached DataColumn rather than looking it up by name on each call, so it
            ''' stays cheap for DataView filters, expressions and indexing row values by column. The
            ''' field is set by InitClass and reset by InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OPEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOPE
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this returns whatever InitVars last found under the name
            ''' "SST_GST". If that name is missing from Columns, the accessor returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SST_GSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSST_GST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalAmount
                End Get
            End Property
            
            ''' <summary>
            ''' CashAvailable is one of only two columns that InitClass leaves nullable, so values
            ''' read through this column can be DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this row count out of designer property grids. The value is
            ''' simply Rows.Count, which includes rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The default property, so table(i) works. The index is zero-based into Rows, and an
            ''' out-of-range index throws from the DataRowCollection. The cast succeeds because
            ''' NewRowFromBuilder makes every row of this table the typed subclass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFundExpenses4TranApprovalRow
                Get
                    Return CType(Me.Rows(index),sp_GetFundExpenses4TranApprovalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row should come from Newsp_GetFundExpenses4TranApprovalRow on this table. Adding
            ''' a row that already belongs to another table throws, and a qPaymentID already present
            ''' violates the primary key and throws a ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetFundExpenses4TranApprovalRow(ByVal row As sp_GetFundExpenses4TranApprovalRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetFundExpenses4TranApprovalRow(ByVal qPaymentID As String, ByVal JournalID As String, ByVal UploadFlag As String, ByVal qFundCode As String, ByVal FundName As String, ByVal InvoiceDate As Date, ByVal PaymentDate As Date, ByVal qExpType As String, ByVal PVExpTypeDesc As String, ByVal ExtraDesc As String, ByVal AccrualCurrency As String, ByVal PayCurrency As String, ByVal MngRebate As Decimal, ByVal OPE As Decimal, ByVal SST_GST As Decimal, ByVal TotalAmount As Decimal, ByVal CashAvailable As Decimal, ByVal KeyInBy As String) As sp_GetFundExpenses4TranApprovalRow
                Dim rowsp_GetFundExpenses4TranApprovalRow As sp_GetFundExpenses4TranApprovalRow = CType(Me.NewRow,sp_GetFundExpenses4TranApprovalRow)
                ' Positions must match the column order set up in InitClass. For example, OPE sits
                ' at index 13, which is the fourteenth column added, so swapping two Decimal
                ' arguments here would silently store amounts in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qPaymentID, JournalID, UploadFlag, qFundCode, FundName, InvoiceDate, PaymentDate, qExpType, PVExpTypeDesc, ExtraDesc, AccrualCurrency, PayCurrency, MngRebate, OPE, SST_GST, TotalAmount, CashAvailable, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type, and a string
                ' longer than its column's MaxLength is rejected here, before the row is ever
                ' added.
                rowsp_GetFundExpenses4TranApprovalRow.ItemArray = columnValuesArray
                ' Adding is where table-level rules apply. A duplicate qPaymentID breaks
                ' Constraint1, and DBNull in a column with AllowDBNull false is refused.
                Me.Rows.Add(rowsp_GetFundExpenses4TranApprovalRow)
                Return rowsp_GetFundExpenses4TranApprovalRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass made qPaymentID the primary key. It returns
            ''' Nothing when no row has that id, so callers must check before using the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentID(ByVal qPaymentID As String) As sp_GetFundExpenses4TranApprovalRow
                Return CType(Me.Rows.Find(New Object() {qPaymentID}),sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema and constraints but no rows, and it creates the
                ' copy through CreateInstance, which is why the cast to the typed table succeeds.
                Dim cln As sp_GetFundExpenses4TranApprovalDataTable = CType(MyBase.Clone,sp_GetFundExpenses4TranApprovalDataTable)
                ' Without this call, the clone's column fields would not point at the clone's own
                ' columns, and its typed accessors would not return its columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, as
                ' in Clone, so copies keep this typed class instead of becoming a plain DataTable.
                Return New sp_GetFundExpenses4TranApprovalDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and a name not found returns Nothing rather than
                ' throwing. Renaming a column in InitClass without changing it here would leave
                ' the matching accessor returning Nothing.
                Me.columnqPaymentID = MyBase.Columns("qPaymentID")
                Me.columnJournalID = MyBase.Columns("JournalID")
                Me.columnUploadFlag = MyBase.Columns("UploadFlag")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnPVExpTypeDesc = MyBase.Columns("PVExpTypeDesc")
                Me.columnExtraDesc = MyBase.Columns("ExtraDesc")
                Me.columnAccrualCurrency = MyBase.Columns("AccrualCurrency")
                Me.columnPayCurrency = MyBase.Columns("PayCurrency")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                Me.columnOPE = MyBase.Columns("OPE")
                Me.columnSST_GST = MyBase.Columns("SST_GST")
                Me.columnTotalAmount = MyBase.Columns("TotalAmount")
                Me.columnCashAvailable = MyBase.Columns("CashAvailable")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with MappingType.Element, so in DataSet XML every value
                ' is written as a child element. The Add order below defines column ordinals.
                Me.columnqPaymentID = New Global.System.Data.DataColumn("qPaymentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnJournalID = New Global.System.Data.DataColumn("JournalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceDate)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnqExpType = New Global.System.Data.DataColumn("qExpType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnPVExpTypeDesc = New Global.System.Data.DataColumn("PVExpTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVExpTypeDesc)
                Me.columnExtraDesc = New Global.System.Data.DataColumn("ExtraDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraDesc)
                Me.columnAccrualCurrency = New Global.System.Data.DataColumn("AccrualCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccrualCurrency)
                Me.columnPayCurrency = New Global.System.Data.DataColumn("PayCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurrency)
                Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnOPE = New Global.System.Data.DataColumn("OPE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPE)
                Me.columnSST_GST = New Global.System.Data.DataColumn("SST_GST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GST)
                Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmount)
                Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument true makes this unique constraint the table's primary key,
                ' which is what FindByqPaymentID and duplicate detection on add depend on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentID}, true))
                ' A primary key column may not hold DBNull, so every row needs a payment id before
                ' it can be added.
                Me.columnqPaymentID.AllowDBNull = false
                Me.columnqPaymentID.Unique = true
                ' MaxLength caps assigned strings, so a 21-character payment id is rejected while
                ' a 20-character one is accepted.
                Me.columnqPaymentID.MaxLength = 20
                Me.columnJournalID.AllowDBNull = false
                Me.columnJournalID.MaxLength = 19
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnUploadFlag.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' FundName is the only column marked ReadOnly here. It also has no AllowDBNull
                ' false, so rows may carry DBNull for it.
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                ' Date and Decimal columns get only the null rule because MaxLength applies to
                ' string columns.
                Me.columnInvoiceDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnqExpType.AllowDBNull = false
                Me.columnqExpType.MaxLength = 15
                Me.columnPVExpTypeDesc.AllowDBNull = false
                Me.columnPVExpTypeDesc.MaxLength = 150
                Me.columnExtraDesc.AllowDBNull = false
                Me.columnExtraDesc.MaxLength = 300
                Me.columnAccrualCurrency.AllowDBNull = false
                ' Both currency columns take at most three characters, so a four-character code
                ' fails on assignment.
                Me.columnAccrualCurrency.MaxLength = 3
                Me.columnPayCurrency.AllowDBNull = false
                Me.columnPayCurrency.MaxLength = 3
                Me.columnMngRebate.AllowDBNull = false
                Me.columnOPE.AllowDBNull = false
                Me.columnSST_GST.AllowDBNull = false
                Me.columnTotalAmount.AllowDBNull = false
                ' CashAvailable is skipped between TotalAmount and KeyInBy, so it stays nullable
                ' while every other amount column is required.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The new row has this table's schema but is detached. It is not counted, found or
            ''' constrained until it is passed to Addsp_GetFundExpenses4TranApprovalRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetFundExpenses4TranApprovalRow() As sp_GetFundExpenses4TranApprovalRow
                Return CType(Me.NewRow,sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            ''' <summary>
            ''' NewRow routes through this, so every row the table creates, including during loads,
            ''' is the typed row class that the casts in this table expect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetFundExpenses4TranApprovalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to expect, keeping it consistent with
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ''' the typed event. Checking the event's backing delegate skips building event args
            ''' when nobody has subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetFundExpenses4TranApprovalRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFundExpenses4TranApprovalRowChanged(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, with the same Action the base reported, so
            ''' handlers see the row in its pre-change state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetFundExpenses4TranApprovalRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFundExpenses4TranApprovalRowChanging(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed event carries the same row and Action as the base notification. After
            ''' deletion, reading the row's current values throws, so handlers should only use the
            ''' reference or its original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetFundExpenses4TranApprovalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetFundExpenses4TranApprovalRowDeleted(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row can still be read, which makes it the place to inspect values of
            ''' a row that is about to be deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetFundExpenses4TranApprovalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetFundExpenses4TranApprovalRowDeleting(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no pending delete remains to be sent to a data source later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetFundExpenses4TranApprovalRow(ByVal row As sp_GetFundExpenses4TranApprovalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds an XML schema type for serializing this table. It describes content as an
            ''' inline schema followed by a diffgram, and it registers the whole DataSet schema in
            ''' xs once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This slot accepts zero or more elements from the XML Schema namespace, processed
                ' laxly, which allows an inline schema to precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The diffgram slot must appear exactly once, since MinOccurs is 1 and MaxOccurs
                ' keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and table type name let a reader tie the serialized content
                ' back to this DataSet and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFundExpenses4TranApprovalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema with the same target namespace is a byte
                ' comparison needed, to avoid registering an identical schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate keeps bytes from an earlier,
                            ' longer schema from affecting the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot be identical, so the
                            ' byte loop runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first mismatch. For two 1,000-byte schemas differing at byte
                                ' 400, it stops with Position 400, not 1,000, so that candidate is
                                ' not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching Length means every byte matched, so xs already
                                ' contains this schema and the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when one with the same
                ' namespace but different bytes exists, so both end up in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaAAAEInvoiceCounterPartyCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAAEInvoiceCounterPartyCalsavoRow)
            
            ''' <summary>
            ''' One cached DataColumn per column of the counterparty table, 22 in all, filled when
            ''' the constructor runs InitClass.
            ''' </summary>
            Private columnCounterPartyCode As Global.System.Data.DataColumn
            
            Private columnCounterPartyName As Global.System.Data.DataColumn
            
            Private columnTIN As Global.System.Data.DataColumn
            
            Private columnRegistrationNo As Global.System.Data.DataColumn
            
            Private columnSSTNo As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnAddress As Global.System.Data.DataColumn
            
            Private columnAddress1 As Global.System.Data.DataColumn
            
            Private columnAddress2 As Global.System.Data.DataColumn
            
            Private columnPostalCode As Global.System.Data.DataColumn
            
            Private columnCity As Global.System.Data.DataColumn
            
            Private columnState As Global.System.Data.DataColumn
            
            Private columnCountry As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnMSICCode As Global.System.Data.DataColumn
            
            Private columnClassficationCode As Global.System.Data.DataColumn
            
            Private columnTaxType As Global.System.Data.DataColumn
            
            Private columnIdentityType As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnEinvoiceFlag As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are built, so the table is already named
                ' when InitClass runs. BeginInit and EndInit bracket the schema setup, deferring
                ' the DataTable's initialization work until EndInit.
                MyBase.New
                Me.TableName = "aaAAAEInvoiceCounterPartyCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
