' Describes two typed tables held inside the DsProGenGST data set: a payment transaction table
' with its full column layout, non-null rules, length limits and a primary key on qPaymentID, and
' a table shaped like the sp_GetFundExpenses4TranApproval result set, which adds fund name and
' cash available. At construction InitClass builds the columns and stores each in a field. After a
' clone or deserialization, InitVars points those fields back at the table's columns by name. Rows
' are created through NewRowFromBuilder, so every row is typed, and the On* overrides pass base
' DataTable row events on as typed events. GetTypedTableSchema gives XML serialization a schema
' and adds the data set's schema to the caller's set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexExpPaymentTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexExpPaymentTrnRow)
            
            ''' <summary>
            ''' Builds a row from one value per column in column order and adds it in a single step.
            ''' The two parent rows stand in for the qExpType and qPayeeCode values. Every parameter
            ''' is a non-nullable value or reference, so CancelDate and PrintDate always get a date
            ''' here. To leave them DBNull, create the row with NewLorvoVexExpPaymentTrnRow, set the
            ''' fields and add it yourself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexExpPaymentTrnRow(ByVal qPaymentID As String, ByVal InvoiceDate As Date, ByVal PaymentDate As Date, ByVal PaymentPeriod As String, ByVal qFundCode As String, ByVal parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoRow, ByVal parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoRow, ByVal InvoiceNo As String, ByVal PVExpTypeDesc As String, ByVal ExtraDesc As String, ByVal PayeeBankAccNo As String, ByVal PayeeBankAccName As String, ByVal PayeeBankCPCode As String, ByVal PayeeEmail As String, ByVal AccrualCurrency As String, ByVal PayCurrency As String, ByVal PaymentMode As String, ByVal Amount As Decimal, ByVal MngRebate As Decimal, ByVal OPE As Decimal, ByVal SST_GST As Decimal, ByVal SST_GSTRate As Double, ByVal TotalAmount As Decimal, ByVal UploadFlag As String, ByVal GenPVFlag As Short, ByVal ExMJFlag As Short, ByVal JournalID As String, ByVal CancelDate As Date, ByVal CancelBy As String, ByVal PrintDate As Date, ByVal PrintBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexExpPaymentTrnRow
                Dim rowLorvoVexExpPaymentTrnRow As LorvoVexExpPaymentTrnRow = CType(Me.NewRow,LorvoVexExpPaymentTrnRow)
                ' Slots 5 and 6 are qExpType and qPayeeCode. They start as Nothing and are filled
                ' from the parent rows below. Every other slot maps one parameter to the column at
                ' the same index in InitClass, so the order here must match that column order
                ' exactly.
                Dim columnValuesArray() As Object = New Object() {qPaymentID, InvoiceDate, PaymentDate, PaymentPeriod, qFundCode, Nothing, Nothing, InvoiceNo, PVExpTypeDesc, ExtraDesc, PayeeBankAccNo, PayeeBankAccName, PayeeBankCPCode, PayeeEmail, AccrualCurrency, PayCurrency, PaymentMode, Amount, MngRebate, OPE, SST_GST, SST_GSTRate, TotalAmount, UploadFlag, GenPVFlag, ExMJFlag, JournalID, CancelDate, CancelBy, PrintDate, PrintBy, KeyInDate, KeyInBy}
                ' Copies the parent's first column value into qExpType. This relies on the related
                ' key being column 0 of the parent table. If the parent is Nothing the slot keeps
                ' no value, and Rows.Add then checks the non-null rule that InitClass puts on
                ' qExpType.
                If (Not (parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo) Is Nothing) Then
                    columnValuesArray(5) = parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo(0)
                End If
                ' Same pattern for the payee parent. Its column 0 value becomes qPayeeCode, which
                ' is also non-nullable and limited to 15 characters.
                If (Not (parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo) Is Nothing) Then
                    columnValuesArray(6) = parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo(0)
                End If
                ' The values are assigned while the row is still detached, so no row events fire
                ' yet. Length and type checks on each column apply during this assignment.
                rowLorvoVexExpPaymentTrnRow.ItemArray = columnValuesArray
                ' Adding raises the RowChanging and RowChanged events with action Add and enforces
                ' the unique key. A second row with an existing qPaymentID is rejected here, and
                ' the row is not added.
                Me.Rows.Add(rowLorvoVexExpPaymentTrnRow)
                Return rowLorvoVexExpPaymentTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key. This works only because Constraint1 in InitClass
            ''' makes qPaymentID the primary key. It returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentID(ByVal qPaymentID As String) As LorvoVexExpPaymentTrnRow
                ' The key is wrapped in a one-element array because the primary key has exactly
                ' one column.
                Return CType(Me.Rows.Find(New Object() {qPaymentID}),LorvoVexExpPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows. It creates the copy through
            ''' CreateInstance, so the result can be cast to this type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As LorvoVexExpPaymentTrnDataTable = CType(MyBase.Clone,LorvoVexExpPaymentTrnDataTable)
                ' Without this step the clone's column fields would not refer to the clone's own
                ' columns. InitVars rebinds them by name.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable whenever it needs a fresh table of the same kind, as in
            ''' Clone, so that copies stay typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New LorvoVexExpPaymentTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the existing column with the same name. It does not
            ''' create columns, so it suits a table whose columns already exist. A name with no
            ''' matching column leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPaymentID = MyBase.Columns("qPaymentID")
                Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnPaymentPeriod = MyBase.Columns("PaymentPeriod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnqPayeeCode = MyBase.Columns("qPayeeCode")
                Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
                Me.columnPVExpTypeDesc = MyBase.Columns("PVExpTypeDesc")
                Me.columnExtraDesc = MyBase.Columns("ExtraDesc")
                Me.columnPayeeBankAccNo = MyBase.Columns("PayeeBankAccNo")
                Me.columnPayeeBankAccName = MyBase.Columns("PayeeBankAccName")
                Me.columnPayeeBankCPCode = MyBase.Columns("PayeeBankCPCode")
                Me.columnPayeeEmail = MyBase.Columns("PayeeEmail")
                Me.columnAccrualCurrency = MyBase.Columns("AccrualCurrency")
                Me.columnPayCurrency = MyBase.Columns("PayCurrency")
                Me.columnPaymentMode = MyBase.Columns("PaymentMode")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                Me.columnOPE = MyBase.Columns("OPE")
                Me.columnSST_GST = MyBase.Columns("SST_GST")
                Me.columnSST_GSTRate = MyBase.Columns("SST_GSTRate")
                Me.columnTotalAmount = MyBase.Columns("TotalAmount")
                Me.columnUploadFlag = MyBase.Columns("UploadFlag")
                Me.columnGenPVFlag = MyBase.Columns("GenPVFlag")
                Me.columnExMJFlag = MyBase.Columns("ExMJFlag")
                Me.columnJournalID = MyBase.Columns("JournalID")
                Me.columnCancelDate = MyBase.Columns("CancelDate")
                Me.columnCancelBy = MyBase.Columns("CancelBy")
                Me.columnPrintDate = MyBase.Columns("PrintDate")
                Me.columnPrintBy = MyBase.Columns("PrintBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates every column with its type, adds them to the table, then applies the key,
            ''' the non-null rules and the length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that ItemArray and AddLorvoVexExpPaymentTrnRow use
                ' by index, so inserting or moving a column shifts every later position. Column
                ' names must also match the lookups in InitVars.
                Me.columnqPaymentID = New System.Data.DataColumn("qPaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Each column is added right after it is created. Its index is therefore its
                ' position in this sequence: qPaymentID is 0, qExpType 5, qPayeeCode 6 and KeyInBy
                ' last.
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnInvoiceDate = New System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceDate)
                Me.columnPaymentDate = New System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentPeriod = New System.Data.DataColumn("PaymentPeriod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentPeriod)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqExpType = New System.Data.DataColumn("qExpType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnqPayeeCode = New System.Data.DataColumn("qPayeeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPayeeCode)
                Me.columnInvoiceNo = New System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceNo)
                Me.columnPVExpTypeDesc = New System.Data.DataColumn("PVExpTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVExpTypeDesc)
                Me.columnExtraDesc = New System.Data.DataColumn("ExtraDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraDesc)
                Me.columnPayeeBankAccNo = New System.Data.DataColumn("PayeeBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankAccNo)
                Me.columnPayeeBankAccName = New System.Data.DataColumn("PayeeBankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankAccName)
                Me.columnPayeeBankCPCode = New System.Data.DataColumn("PayeeBankCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankCPCode)
                Me.columnPayeeEmail = New System.Data.DataColumn("PayeeEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeEmail)
                Me.columnAccrualCurrency = New System.Data.DataColumn("AccrualCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccrualCurrency)
                Me.columnPayCurrency = New System.Data.DataColumn("PayCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurrency)
                Me.columnPaymentMode = New System.Data.DataColumn("PaymentMode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                ' The money columns (Amount, MngRebate, OPE, SST_GST, TotalAmount) are Decimal.
                ' SST_GSTRate, just below, is Double, so mixing the rate with amounts in
                ' arithmetic needs a conversion.
                Me.columnAmount = New System.Data.DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMngRebate = New System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnOPE = New System.Data.DataColumn("OPE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPE)
                Me.columnSST_GST = New System.Data.DataColumn("SST_GST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GST)
                Me.columnSST_GSTRate = New System.Data.DataColumn("SST_GSTRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GSTRate)
                Me.columnTotalAmount = New System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmount)
                Me.columnUploadFlag = New System.Data.DataColumn("UploadFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                ' GenPVFlag and ExMJFlag are stored as Short rather than Boolean or String, so
                ' callers must pass numeric values.
                Me.columnGenPVFlag = New System.Data.DataColumn("GenPVFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGenPVFlag)
                Me.columnExMJFlag = New System.Data.DataColumn("ExMJFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExMJFlag)
                Me.columnJournalID = New System.Data.DataColumn("JournalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnCancelDate = New System.Data.DataColumn("CancelDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New System.Data.DataColumn("CancelBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnPrintDate = New System.Data.DataColumn("PrintDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintDate)
                Me.columnPrintBy = New System.Data.DataColumn("PrintBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key.
                ' FindByqPaymentID and Rows.Find depend on that.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqPaymentID}, true))
                ' Being the key, qPaymentID may be neither null nor duplicated. A value longer
                ' than 20 characters is rejected when assigned.
                Me.columnqPaymentID.AllowDBNull = false
                Me.columnqPaymentID.Unique = true
                Me.columnqPaymentID.MaxLength = 20
                ' From here on almost every column is non-nullable. The only columns left nullable
                ' are CancelDate, CancelBy, PrintDate and PrintBy, which get no AllowDBNull line.
                Me.columnInvoiceDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnPaymentPeriod.AllowDBNull = false
                Me.columnPaymentPeriod.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqExpType.AllowDBNull = false
                Me.columnqExpType.MaxLength = 15
                Me.columnqPayeeCode.AllowDBNull = false
                Me.columnqPayeeCode.MaxLength = 15
                Me.columnInvoiceNo.AllowDBNull = false
                Me.columnInvoiceNo.MaxLength = 50
                Me.columnPVExpTypeDesc.AllowDBNull = false
                Me.columnPVExpTypeDesc.MaxLength = 150
                Me.columnExtraDesc.AllowDBNull = false
                Me.columnExtraDesc.MaxLength = 300
                Me.columnPayeeBankAccNo.AllowDBNull = false
                Me.columnPayeeBankAccNo.MaxLength = 50
                Me.columnPayeeBankAccName.AllowDBNull = false
                Me.columnPayeeBankAccName.MaxLength = 300
                Me.columnPayeeBankCPCode.AllowDBNull = false
                Me.columnPayeeBankCPCode.MaxLength = 20
                Me.columnPayeeEmail.AllowDBNull = false
                Me.columnPayeeEmail.MaxLength = 100
                Me.columnAccrualCurrency.AllowDBNull = false
                ' Both currency columns accept at most 3 characters. A longer string fails at
                ' assignment, before the row is added.
                Me.columnAccrualCurrency.MaxLength = 3
                Me.columnPayCurrency.AllowDBNull = false
                Me.columnPayCurrency.MaxLength = 3
                Me.columnPaymentMode.AllowDBNull = false
                ' PaymentMode is capped at 5 characters and UploadFlag, below, at 2. Longer codes
                ' are refused by the column itself.
                Me.columnPaymentMode.MaxLength = 5
                Me.columnAmount.AllowDBNull = false
                Me.columnMngRebate.AllowDBNull = false
                Me.columnOPE.AllowDBNull = false
                Me.columnSST_GST.AllowDBNull = false
                Me.columnSST_GSTRate.AllowDBNull = false
                Me.columnTotalAmount.AllowDBNull = false
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnUploadFlag.MaxLength = 2
                Me.columnGenPVFlag.AllowDBNull = false
                Me.columnExMJFlag.AllowDBNull = false
                Me.columnJournalID.AllowDBNull = false
                ' JournalID is required and limited to 19 characters, even though the add method
                ' accepts any string for it.
                Me.columnJournalID.MaxLength = 19
                ' CancelBy and PrintBy only get a length limit and stay nullable, matching the
                ' nullable CancelDate and PrintDate.
                Me.columnCancelBy.MaxLength = 50
                Me.columnPrintBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's schema. It is not in Rows until passed
            ''' to Rows.Add, so setting its values raises no add events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexExpPaymentTrnRow() As LorvoVexExpPaymentTrnRow
                Return CType(Me.NewRow,LorvoVexExpPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow build LorvoVexExpPaymentTrnRow instances. The CType casts in
            ''' NewLorvoVexExpPaymentTrnRow, AddLorvoVexExpPaymentTrnRow and the row event overrides
            ''' depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New LorvoVexExpPaymentTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the typed-table base which row class this table holds, matching what
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexExpPaymentTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed ones do.
                MyBase.OnRowChanged(e)
                ' Checks for typed subscribers before raising, so no event argument object is
                ' built when nobody listens.
                If (Not (Me.LorvoVexExpPaymentTrnRowChangedEvent) Is Nothing) Then
                    ' The cast cannot fail because NewRowFromBuilder only ever creates this row
                    ' type.
                    RaiseEvent LorvoVexExpPaymentTrnRowChanged(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, whereas RowChanged follows it. The action
                ' in e tells handlers whether it is an add, change or other edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowChanging(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' After deletion the row is in the Deleted state. Handlers of the typed event can
                ' read its values only through the Original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowDeleted(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised while the row is still readable with current values, so this is where
                ' handlers can inspect a row that is about to be deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowDeleting(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexExpPaymentTrnRow(ByVal row As LorvoVexExpPaymentTrnRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted. A later
                ' update through a data adapter therefore sees no deletion for this row.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized. It returns a
            ''' wrapper type that points at the whole data set's schema and registers that schema in
            ''' xs unless an identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new data set instance is created only to read its namespace and serializable
                ' schema. No rows from any live data set are involved.
                Dim ds As DsProGenGST = New DsProGenGST()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so the inline schema may appear or be absent.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard requires at least one element, because the table's data
                ' travels as a diffgram.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the data set's namespace, so a reader can match
                ' the table to the schema registered below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Records the table's type name, letting deserialization pick this typed table
                ' rather than a plain DataTable.
                attribute2.FixedValue = "LorvoVexExpPaymentTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has schemas under the same target namespace does the byte
                ' comparison run. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Writes the data set's schema once into s1. Each candidate is written
                        ' into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate, so bytes from the previous schema
                            ' cannot stay behind and skew the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the
                            ' byte-by-byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte. For two 5-byte schemas that differ in the
                                ' third byte, s1.Position ends at 3, not 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is reused and nothing is added to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both memory streams on every path, including
                        ' the early return for a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema under it matched
                ' byte for byte, so the data set's schema is registered.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFundExpenses4TranApprovalDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetFundExpenses4TranApprovalRow)
            
            ''' <summary>
            ''' Each field caches one column of this table, so the column properties can return it
            ''' without a lookup by name. The fields are filled by InitClass in the public
            ''' constructor or by InitVars after deserialization.
            ''' </summary>
            Private columnqPaymentID As System.Data.DataColumn
            
            Private columnJournalID As System.Data.DataColumn
            
            Private columnUploadFlag As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            ''' <summary>
            ''' FundName and CashAvailable have no counterpart in the payment transaction table.
            ''' Rows here carry values that table does not hold.
            ''' </summary>
            Private columnFundName As System.Data.DataColumn
            
            Private columnInvoiceDate As System.Data.DataColumn
            
            Private columnPaymentDate As System.Data.DataColumn
            
            Private columnqExpType As System.Data.DataColumn
            
            Private columnPVExpTypeDesc As System.Data.DataColumn
            
            Private columnExtraDesc As System.Data.DataColumn
            
            Private columnAccrualCurrency As System.Data.DataColumn
            
            Private columnPayCurrency As System.Data.DataColumn
            
            Private columnMngRebate As System.Data.DataColumn
            
            Private columnOPE As System.Data.DataColumn
            
            Private columnSST_GST As System.Data.DataColumn
            
            Private columnTotalAmount As System.Data.DataColumn
            
            Private columnCashAvailable As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name, which must match the result set's name so that loading and
                ' XML mapping find this table.
                MyBase.New
                Me.TableName = "sp_GetFundExpenses4TranApproval"
                ' BeginInit and EndInit wrap column creation, so the table finishes initializing
                ' as a whole after all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the source's data set. Otherwise
                ' this table keeps inheriting the value from whichever data set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two cultures with the same name
                ' count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since a table does not
                ' inherit them from its data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. Calling
                ' InitVars rather than InitClass rebinds the fields and avoids adding every column
                ' a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties expose the cached DataColumn objects for use in expressions,
            ''' sorting, binding or relations. Each returns Nothing if its field was never bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPaymentIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqPaymentID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUploadFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvoiceDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInvoiceDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExpTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqExpType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PVExpTypeDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPVExpTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtraDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExtraDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccrualCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccrualCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPayCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. Handlers receive the row already cast to
            ''' sp_GetFundExpenses4TranApprovalRow, together with the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowChanging As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowChanged As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted pair follow the same timing as the base events: before the
            ''' deletion, while the row is readable, and after it is marked Deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowDeleting As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowDeleted As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
