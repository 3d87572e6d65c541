' Defines strongly typed tables nested inside the DsProGenGST DataSet: a payment transaction table
' with a fixed column schema, typed row creation, primary-key lookup, cloning, typed change events
' and XML schema publishing, plus a second table shaped for a fund-expense approval result set.
' InitClass creates each column, its constraints and its length limits, and also stores each
' column in a private field. InitVars later re-reads those fields by column name whenever the
' columns were built some other way, such as after cloning or deserialization. Row creation
' depends on positional agreement between InitClass's column order and the value array that
' AddLorvoVexExpPaymentTrnRow fills. Row changes reach subscribers through the base DataTable
' notifications, which the overrides forward as typed events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class LorvoVexExpPaymentTrnDataTable
            Inherits TypedTableBase(Of LorvoVexExpPaymentTrnRow)
            
            ''' <summary>
            ''' Creates a row, fills every column by position and attaches it to the table in one
            ''' call. The two parent rows are not stored; only the value in each parent's first
            ''' column is copied into qExpType and qPayeeCode. If a parent argument is Nothing, that
            ''' slot stays Nothing, and ItemArray leaves such a column at its default of DBNull.
            ''' Because both columns disallow nulls, Rows.Add then rejects the row. Date parameters
            ''' are value types, so CancelDate and PrintDate always receive a date and never DBNull
            ''' through this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function AddLorvoVexExpPaymentTrnRow(ByVal qPaymentID As String, ByVal InvoiceDate As Date, ByVal PaymentDate As Date, ByVal PaymentPeriod As String, ByVal qFundCode As String, ByVal parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoRow, ByVal parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoRow, ByVal InvoiceNo As String, ByVal PVExpTypeDesc As String, ByVal ExtraDesc As String, ByVal PayeeBankAccNo As String, ByVal PayeeBankAccName As String, ByVal PayeeBankCPCode As String, ByVal PayeeEmail As String, ByVal AccrualCurrency As String, ByVal PayCurrency As String, ByVal PaymentMode As String, ByVal Amount As Decimal, ByVal MngRebate As Decimal, ByVal OPE As Decimal, ByVal SST_GST As Decimal, ByVal SST_GSTRate As Double, ByVal TotalAmount As Decimal, ByVal UploadFlag As String, ByVal GenPVFlag As Short, ByVal ExMJFlag As Short, ByVal JournalID As String, ByVal CancelDate As Date, ByVal CancelBy As String, ByVal PrintDate As Date, ByVal PrintBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexExpPaymentTrnRow
                ' NewRow goes through the NewRowFromBuilder override, so the object really is a
                ' LorvoVexExpPaymentTrnRow and this cast cannot fail for rows made by this table.
                Dim rowLorvoVexExpPaymentTrnRow As LorvoVexExpPaymentTrnRow = CType(Me.NewRow,LorvoVexExpPaymentTrnRow)
                ' The 33 entries follow the column order set up in InitClass. Indexes 5 and 6 are
                ' placeholders for qExpType and qPayeeCode, which are filled from the parent rows
                ' below.
                Dim columnValuesArray() As Object = New Object() {qPaymentID, InvoiceDate, PaymentDate, PaymentPeriod, qFundCode, Nothing, Nothing, InvoiceNo, PVExpTypeDesc, ExtraDesc, PayeeBankAccNo, PayeeBankAccName, PayeeBankCPCode, PayeeEmail, AccrualCurrency, PayCurrency, PaymentMode, Amount, MngRebate, OPE, SST_GST, SST_GSTRate, TotalAmount, UploadFlag, GenPVFlag, ExMJFlag, JournalID, CancelDate, CancelBy, PrintDate, PrintBy, KeyInDate, KeyInBy}
                If (Not (parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo) Is Nothing) Then
                    ' For example, a payment-type parent row whose first column holds "T01" puts
                    ' "T01" into qExpType at index 5.
                    columnValuesArray(5) = parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo(0)
                End If
                If (Not (parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo) Is Nothing) Then
                    ' Same rule for the payee parent: its first column's value becomes qPayeeCode
                    ' at index 6.
                    columnValuesArray(6) = parentaaDORDAVIOExpPayeeCalsavoRowByFK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo(0)
                End If
                ' Assigning ItemArray converts each value to its column's type and checks
                ' MaxLength. A string longer than the column limit, or a value that cannot be
                ' converted, throws here before the row is ever added.
                rowLorvoVexExpPaymentTrnRow.ItemArray = columnValuesArray
                ' Adding the row enforces the primary key and the non-null rules. A second row
                ' with an existing qPaymentID throws a ConstraintException. This call also
                ' triggers the RowChanging and RowChanged overrides, so typed subscribers see the
                ' insert.
                Me.Rows.Add(rowLorvoVexExpPaymentTrnRow)
                Return rowLorvoVexExpPaymentTrnRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the table's primary key, which the UniqueConstraint created
            ''' in InitClass makes qPaymentID. Returns Nothing when no row has that key; without a
            ''' primary key, Rows.Find would throw instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqPaymentID(ByVal qPaymentID As String) As LorvoVexExpPaymentTrnRow
                Return CType(Me.Rows.Find(New Object() {qPaymentID}),LorvoVexExpPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema, but not the rows, into a new table of this same type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new instance through CreateInstance and copies the
                ' columns into it. The copy's cached column fields still have to be pointed at its
                ' own columns.
                Dim cln As LorvoVexExpPaymentTrnDataTable = CType(MyBase.Clone,LorvoVexExpPaymentTrnDataTable)
                ' Rebinds the clone's column fields by name. Without this, its typed column
                ' properties would not refer to the clone's own DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by base DataTable operations such as Clone, so that they produce this
            ''' subclass and not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexExpPaymentTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every cached column field from the Columns collection by name. Each string
            ''' must match the name used in InitClass exactly: a name that is not found gives
            ''' Nothing rather than an exception, and the error only shows up later when that field
            ''' is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ''' Builds the schema once for a new table: it adds 33 columns with their .NET types,
            ''' then the primary key, the null rules and the string length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order AddLorvoVexExpPaymentTrnRow fills its value array.
                ' Reordering them here shifts values into the wrong columns.
                Me.columnqPaymentID = New DataColumn("qPaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnInvoiceDate = New DataColumn("InvoiceDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentPeriod = New DataColumn("PaymentPeriod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentPeriod)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqExpType = New DataColumn("qExpType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnqPayeeCode = New DataColumn("qPayeeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPayeeCode)
                Me.columnInvoiceNo = New DataColumn("InvoiceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceNo)
                Me.columnPVExpTypeDesc = New DataColumn("PVExpTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVExpTypeDesc)
                Me.columnExtraDesc = New DataColumn("ExtraDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraDesc)
                Me.columnPayeeBankAccNo = New DataColumn("PayeeBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankAccNo)
                Me.columnPayeeBankAccName = New DataColumn("PayeeBankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankAccName)
                Me.columnPayeeBankCPCode = New DataColumn("PayeeBankCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeBankCPCode)
                Me.columnPayeeEmail = New DataColumn("PayeeEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayeeEmail)
                Me.columnAccrualCurrency = New DataColumn("AccrualCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccrualCurrency)
                Me.columnPayCurrency = New DataColumn("PayCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurrency)
                Me.columnPaymentMode = New DataColumn("PaymentMode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMngRebate = New DataColumn("MngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnOPE = New DataColumn("OPE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPE)
                Me.columnSST_GST = New DataColumn("SST_GST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GST)
                Me.columnSST_GSTRate = New DataColumn("SST_GSTRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GSTRate)
                Me.columnTotalAmount = New DataColumn("TotalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmount)
                Me.columnUploadFlag = New DataColumn("UploadFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                Me.columnGenPVFlag = New DataColumn("GenPVFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGenPVFlag)
                Me.columnExMJFlag = New DataColumn("ExMJFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExMJFlag)
                Me.columnJournalID = New DataColumn("JournalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnCancelDate = New DataColumn("CancelDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New DataColumn("CancelBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnPrintDate = New DataColumn("PrintDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintDate)
                Me.columnPrintBy = New DataColumn("PrintBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument marks this constraint as the primary key. That is what lets
                ' FindByqPaymentID use Rows.Find on qPaymentID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPaymentID}, true))
                ' qPaymentID is required, unique and at most 20 characters. These repeat what the
                ' primary-key constraint already implies, plus the length limit.
                Me.columnqPaymentID.AllowDBNull = false
                Me.columnqPaymentID.Unique = true
                Me.columnqPaymentID.MaxLength = 20
                ' From here on, every column except CancelDate, CancelBy, PrintDate and PrintBy is
                ' set to reject DBNull. Those four keep the default that allows nulls, so they are
                ' the only ones a row may leave empty.
                Me.columnInvoiceDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnPaymentPeriod.AllowDBNull = false
                ' MaxLength limits apply only to string columns. A value longer than the limit is
                ' refused when it is assigned, not trimmed.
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
                ' Both currency columns accept at most three characters, for example a
                ' three-letter code such as "USD".
                Me.columnAccrualCurrency.MaxLength = 3
                Me.columnPayCurrency.AllowDBNull = false
                Me.columnPayCurrency.MaxLength = 3
                Me.columnPaymentMode.AllowDBNull = false
                ' PaymentMode is capped at five characters and UploadFlag, further down, at two.
                ' Longer codes fail when they are assigned to the row.
                Me.columnPaymentMode.MaxLength = 5
                Me.columnAmount.AllowDBNull = false
                Me.columnMngRebate.AllowDBNull = false
                Me.columnOPE.AllowDBNull = false
                Me.columnSST_GST.AllowDBNull = false
                ' The rate column is a Double, while the amount columns are Decimal. Code that
                ' combines the rate with the amounts has to convert between the two types.
                Me.columnSST_GSTRate.AllowDBNull = false
                Me.columnTotalAmount.AllowDBNull = false
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnUploadFlag.MaxLength = 2
                Me.columnGenPVFlag.AllowDBNull = false
                Me.columnExMJFlag.AllowDBNull = false
                Me.columnJournalID.AllowDBNull = false
                ' JournalID is required and limited to 19 characters, so even rows without a
                ' journal need some non-null string here.
                Me.columnJournalID.MaxLength = 19
                ' The cancel and print user names get a 50-character limit but remain nullable,
                ' the same as their date columns.
                Me.columnCancelBy.MaxLength = 50
                Me.columnPrintBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with default column values. It is not in Rows until the
            ''' caller adds it, and the non-null columns must be set before that, or Rows.Add
            ''' throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexExpPaymentTrnRow() As LorvoVexExpPaymentTrnRow
                Return CType(Me.NewRow,LorvoVexExpPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow whenever this table creates a row, including when rows are
            ''' loaded or imported.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Lets NewRow return the typed row, which the CType casts in
                ' NewLorvoVexExpPaymentTrnRow and AddLorvoVexExpPaymentTrnRow depend on.
                Return New LorvoVexExpPaymentTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds, so that arrays of rows it
            ''' creates are typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexExpPaymentTrnRow)
            End Function
            
            ''' <summary>
            ''' The base notification runs first, then the typed event fires with the row cast to
            ''' LorvoVexExpPaymentTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event delegate is Nothing when no handler is attached. Checking it
                ' skips creating the event arguments when nobody is listening.
                If (Not (Me.LorvoVexExpPaymentTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowChanged(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed. An exception thrown by a handler of the typed
            ''' Changing event propagates out of the change and stops it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowChanging(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted. The row is then in the Deleted state, so reading
            ''' its current values throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowDeleted(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a deletion takes effect, with the row's values still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexExpPaymentTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexExpPaymentTrnRowDeleting(Me, New LorvoVexExpPaymentTrnRowChangeEvent(CType(e.Row,LorvoVexExpPaymentTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of only marking it
            ''' Deleted. An adapter that later saves this table will therefore not see a deletion
            ''' for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexExpPaymentTrnRow(ByVal row As LorvoVexExpPaymentTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table on its own. The type is a sequence of an
            ''' optional, repeatable XML Schema element and a required diffgram element, plus fixed
            ''' namespace and table-name attributes. The DataSet's full schema is added to xs unless
            ''' an identical schema is already registered for the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard admits zero or more inline schema elements, which are checked
                ' only where a matching schema is available (lax processing).
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one diffgram element carrying the table's
                ' rows.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Readers use the fixed namespace and table type name to tie the XML back to this
                ' DataSet and table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexExpPaymentTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparing the schemas is needed only if the set already holds schemas under the
                ' same target namespace. Otherwise the DataSet schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clearing s2 before each write keeps bytes from an earlier, longer
                            ' candidate from remaining after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be identical, so the
                            ' byte-by-byte comparison runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte. For two 500-byte schemas that first differ at the 41st
                                ' byte, the loop stops with s1.Position at 41 rather than 500, so
                                ' the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without adding a duplicate. The Finally block still
                                    ' closes both streams.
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
                ' Reached when no registered schema matched byte for byte, or when the namespace
                ' was not present at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetFundExpenses4TranApprovalDataTable
            Inherits TypedTableBase(Of sp_GetFundExpenses4TranApprovalRow)
            
            ''' <summary>
            ''' These cached columns back the read-only Column properties below. They are assigned
            ''' when the columns are built and reassigned by InitVars after deserialization. Until
            ''' then they are Nothing.
            ''' </summary>
            Private columnqPaymentID As DataColumn
            
            Private columnJournalID As DataColumn
            
            Private columnUploadFlag As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnInvoiceDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnqExpType As DataColumn
            
            Private columnPVExpTypeDesc As DataColumn
            
            Private columnExtraDesc As DataColumn
            
            Private columnAccrualCurrency As DataColumn
            
            Private columnPayCurrency As DataColumn
            
            Private columnMngRebate As DataColumn
            
            Private columnOPE As DataColumn
            
            Private columnSST_GST As DataColumn
            
            Private columnTotalAmount As DataColumn
            
            Private columnCashAvailable As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Names the table before building its columns. BeginInit and EndInit bracket InitClass
            ''' so that the table treats the column and constraint setup as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetFundExpenses4TranApproval"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table and builds no columns
            ''' itself. CaseSensitive, Locale and Namespace are copied only where they differ from
            ''' the source's DataSet, so that otherwise the table keeps inheriting from whichever
            ''' DataSet it joins. The source table must belong to a DataSet, because its DataSet
            ''' properties are read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared through their string form, so two culture objects with
                ' the same name count as equal.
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
            ''' Restores the table from serialized data. The base constructor rebuilds the columns
            ''' and rows, and InitVars then re-caches the column fields, which would otherwise stay
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column object, which is useful for building expressions or
            ''' reading column metadata without looking the column up by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qPaymentIDColumn() As DataColumn
                Get
                    Return Me.columnqPaymentID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As DataColumn
                Get
                    Return Me.columnUploadFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property InvoiceDateColumn() As DataColumn
                Get
                    Return Me.columnInvoiceDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qExpTypeColumn() As DataColumn
                Get
                    Return Me.columnqExpType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PVExpTypeDescColumn() As DataColumn
                Get
                    Return Me.columnPVExpTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExtraDescColumn() As DataColumn
                Get
                    Return Me.columnExtraDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccrualCurrencyColumn() As DataColumn
                Get
                    Return Me.columnAccrualCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PayCurrencyColumn() As DataColumn
                Get
                    Return Me.columnPayCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MngRebateColumn() As DataColumn
                Get
                    Return Me.columnMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging notification. Handlers receive the row
            ''' already cast to sp_GetFundExpenses4TranApprovalRow together with the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowChanging As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowChanged As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires while the row's values can still be read; Deleted fires after the row
            ''' has been marked as removed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowDeleting As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetFundExpenses4TranApprovalRowDeleted As sp_GetFundExpenses4TranApprovalRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
