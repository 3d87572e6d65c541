' Defines a typed in-memory table of agent override payment detail rows, with one row per
' qOverrideID and 40 typed columns. InitClass builds the columns, their null, length and read-only
' rules, and a primary key on qOverrideID. InitVars rebinds the column fields by name, which Clone
' needs because the base copy builds new column objects. CreateInstance, NewRowFromBuilder and
' GetRowType make the base DataTable produce this table and row type, so rows can be cast to
' spGetAgentOvrPaymentDetailsRow. The four OnRow overrides pass each base row event on to the
' matching typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class spGetAgentOvrPaymentDetailsDataTable
            Inherits TypedTableBase(Of spGetAgentOvrPaymentDetailsRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before an add or edit takes effect, so a handler sees the
            ''' row before the change is applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowChanging As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once an add, edit, commit or rollback has been applied; the
            ''' event's Action tells which one it was.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowChanged As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted, while its current values
            ''' can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowDeleting As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; its current values can no
            ''' longer be read, only the Original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowDeleted As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row built elsewhere; it must come from NewspGetAgentOvrPaymentDetailsRow
            ''' on this table and must not already belong to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentOvrPaymentDetailsRow(ByVal row As spGetAgentOvrPaymentDetailsRow)
                ' A duplicate or null qOverrideID is rejected here by the primary key and null
                ' rules, and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, with one argument for each of the 40
            ''' columns, in the same order as InitClass adds them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetAgentOvrPaymentDetailsRow( _
                        ByVal qOverrideID As String,  _
                        ByVal CloseDate As Date,  _
                        ByVal qEventTrxID As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal AgentName As String,  _
                        ByVal qSubAgentcode As String,  _
                        ByVal SubAgentName As String,  _
                        ByVal qCommAssetClass As String,  _
                        ByVal AccountCAT As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal CovenantCode As String,  _
                        ByVal SubAgentSales As Decimal,  _
                        ByVal TotalSalesComm As Decimal,  _
                        ByVal TotalSalesCommTax As Decimal,  _
                        ByVal TotalSalesCommIncTax As Decimal,  _
                        ByVal SubAgentSalesComm As Decimal,  _
                        ByVal SubAgentSalesCommTax As Decimal,  _
                        ByVal SubAgentSalesCommIncTax As Decimal,  _
                        ByVal AgencySharingRate As Double,  _
                        ByVal OverrideRate As Double,  _
                        ByVal OverrideComm As Decimal,  _
                        ByVal OverrideCommTax As Decimal,  _
                        ByVal OverrideCommIncTax As Decimal,  _
                        ByVal PaymentID As String,  _
                        ByVal PaymentFlag As Short,  _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal CommAssetClassDesc As String,  _
                        ByVal ExternalFlag As Short,  _
                        ByVal ReferenceNo As String,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal qCPCode As String,  _
                        ByVal CPName As String,  _
                        ByVal UploadFileName As String,  _
                        ByVal CommIncTax As Decimal,  _
                        ByVal NetAgentRate As Double,  _
                        ByVal BusinessType As String,  _
                        ByVal DebitBankAccNo As String,  _
                        ByVal PaidStatus As String) As spGetAgentOvrPaymentDetailsRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds.
                Dim rowspGetAgentOvrPaymentDetailsRow As spGetAgentOvrPaymentDetailsRow = CType(Me.NewRow,spGetAgentOvrPaymentDetailsRow)
                ' ItemArray assigns by position, so this order must match the column order in
                ' InitClass: index 0 goes to qOverrideID and index 39 goes to PaidStatus.
                ' Reordering either list silently puts values in the wrong columns, or fails type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qOverrideID, CloseDate, qEventTrxID, qAgentCode, AgentName, qSubAgentcode, SubAgentName, qCommAssetClass, AccountCAT, qCurrencyCode, CovenantCode, SubAgentSales, TotalSalesComm, TotalSalesCommTax, TotalSalesCommIncTax, SubAgentSalesComm, SubAgentSalesCommTax, SubAgentSalesCommIncTax, AgencySharingRate, OverrideRate, OverrideComm, OverrideCommTax, OverrideCommIncTax, PaymentID, PaymentFlag, qFundCode, FundName, CommAssetClassDesc, ExternalFlag, ReferenceNo, qStockCode, StockName, qCPCode, CPName, UploadFileName, CommIncTax, NetAgentRate, BusinessType, DebitBankAccNo, PaidStatus}
                ' Values are set while the row is still detached, so read-only columns such as
                ' AgentName, CommIncTax and PaidStatus can be filled. Setting them after Rows.Add
                ' would raise ReadOnlyException. A string longer than its column's MaxLength is
                ' rejected at this step.
                rowspGetAgentOvrPaymentDetailsRow.ItemArray = columnValuesArray
                ' The row is attached only after all 40 values are set, so the key and null rules
                ' are checked against the complete row.
                Me.Rows.Add(rowspGetAgentOvrPaymentDetailsRow)
                Return rowspGetAgentOvrPaymentDetailsRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key, qOverrideID, and returns Nothing when no row has
            ''' that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As spGetAgentOvrPaymentDetailsRow
                ' Rows.Find works only because InitClass sets qOverrideID as the table's primary
                ' key; without a primary key it throws MissingPrimaryKeyException.
                Return CType(Me.Rows.Find(New Object() {qOverrideID}),spGetAgentOvrPaymentDetailsRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema without the rows. The copy gets its own column objects, so the
            ''' typed column fields must then be looked up again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance, so this cast always
                ' succeeds.
                Dim cln As spGetAgentOvrPaymentDetailsDataTable = CType(MyBase.Clone,spGetAgentOvrPaymentDetailsDataTable)
                ' Without this step the clone's column fields would be Nothing, or would still
                ' point at this table's columns, and the typed accessors would fail.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies of this typed table rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGetAgentOvrPaymentDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name in the collection. It must
            ''' run whenever the columns already exist but the fields do not, as in Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names here must match the names InitClass gives; an unknown name returns
                ' Nothing instead of throwing, so a mismatch shows up only later as a null column
                ' field.
                Me.columnqOverrideID = MyBase.Columns("qOverrideID")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnqSubAgentcode = MyBase.Columns("qSubAgentcode")
                Me.columnSubAgentName = MyBase.Columns("SubAgentName")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
                Me.columnTotalSalesComm = MyBase.Columns("TotalSalesComm")
                Me.columnTotalSalesCommTax = MyBase.Columns("TotalSalesCommTax")
                Me.columnTotalSalesCommIncTax = MyBase.Columns("TotalSalesCommIncTax")
                Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
                Me.columnSubAgentSalesCommTax = MyBase.Columns("SubAgentSalesCommTax")
                Me.columnSubAgentSalesCommIncTax = MyBase.Columns("SubAgentSalesCommIncTax")
                Me.columnAgencySharingRate = MyBase.Columns("AgencySharingRate")
                Me.columnOverrideRate = MyBase.Columns("OverrideRate")
                Me.columnOverrideComm = MyBase.Columns("OverrideComm")
                Me.columnOverrideCommTax = MyBase.Columns("OverrideCommTax")
                Me.columnOverrideCommIncTax = MyBase.Columns("OverrideCommIncTax")
                Me.columnPaymentID = MyBase.Columns("PaymentID")
                Me.columnPaymentFlag = MyBase.Columns("PaymentFlag")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnCommAssetClassDesc = MyBase.Columns("CommAssetClassDesc")
                Me.columnExternalFlag = MyBase.Columns("ExternalFlag")
                Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnUploadFileName = MyBase.Columns("UploadFileName")
                Me.columnCommIncTax = MyBase.Columns("CommIncTax")
                Me.columnNetAgentRate = MyBase.Columns("NetAgentRate")
                Me.columnBusinessType = MyBase.Columns("BusinessType")
                Me.columnDebitBankAccNo = MyBase.Columns("DebitBankAccNo")
                Me.columnPaidStatus = MyBase.Columns("PaidStatus")
            End Sub
            
            ''' <summary>
            ''' Creates the 40 columns in their fixed order, then applies the key, null, length and
            ''' read-only rules. The order here fixes the positions used by ItemArray in
            ''' AddspGetAgentOvrPaymentDetailsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column read and write as a child XML element when
                ' the table is serialized.
                Me.columnqOverrideID = New DataColumn("qOverrideID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOverrideID)
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnAgentName = New DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnqSubAgentcode = New DataColumn("qSubAgentcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentcode)
                Me.columnSubAgentName = New DataColumn("SubAgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentName)
                Me.columnqCommAssetClass = New DataColumn("qCommAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnAccountCAT = New DataColumn("AccountCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCovenantCode = New DataColumn("CovenantCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                Me.columnSubAgentSales = New DataColumn("SubAgentSales", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSales)
                Me.columnTotalSalesComm = New DataColumn("TotalSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesComm)
                Me.columnTotalSalesCommTax = New DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommTax)
                Me.columnTotalSalesCommIncTax = New DataColumn("TotalSalesCommIncTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommIncTax)
                Me.columnSubAgentSalesComm = New DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesComm)
                Me.columnSubAgentSalesCommTax = New DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
                Me.columnSubAgentSalesCommIncTax = New DataColumn("SubAgentSalesCommIncTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommIncTax)
                Me.columnAgencySharingRate = New DataColumn("AgencySharingRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgencySharingRate)
                Me.columnOverrideRate = New DataColumn("OverrideRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideRate)
                Me.columnOverrideComm = New DataColumn("OverrideComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideComm)
                Me.columnOverrideCommTax = New DataColumn("OverrideCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommTax)
                Me.columnOverrideCommIncTax = New DataColumn("OverrideCommIncTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommIncTax)
                Me.columnPaymentID = New DataColumn("PaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentID)
                Me.columnPaymentFlag = New DataColumn("PaymentFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentFlag)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnCommAssetClassDesc = New DataColumn("CommAssetClassDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAssetClassDesc)
                Me.columnExternalFlag = New DataColumn("ExternalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExternalFlag)
                Me.columnReferenceNo = New DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnUploadFileName = New DataColumn("UploadFileName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFileName)
                Me.columnCommIncTax = New DataColumn("CommIncTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommIncTax)
                Me.columnNetAgentRate = New DataColumn("NetAgentRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAgentRate)
                Me.columnBusinessType = New DataColumn("BusinessType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBusinessType)
                Me.columnDebitBankAccNo = New DataColumn("DebitBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitBankAccNo)
                Me.columnPaidStatus = New DataColumn("PaidStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaidStatus)
                ' The final argument, true, makes qOverrideID the table's primary key, which
                ' FindByqOverrideID and Rows.Find depend on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqOverrideID}, true))
                Me.columnqOverrideID.AllowDBNull = false
                ' This agrees with the unique constraint added above, so it does not create a
                ' second one.
                Me.columnqOverrideID.Unique = true
                ' Longer strings are rejected when assigned; for example, a 26-character
                ' qOverrideID fails.
                Me.columnqOverrideID.MaxLength = 25
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 100
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                ' Read-only columns can be given a value only before their row is added; after
                ' that, any change raises ReadOnlyException. They have no AllowDBNull rule, so
                ' they may stay null.
                Me.columnAgentName.ReadOnly = true
                Me.columnAgentName.MaxLength = 350
                Me.columnqSubAgentcode.AllowDBNull = false
                Me.columnqSubAgentcode.MaxLength = 15
                Me.columnSubAgentName.ReadOnly = true
                Me.columnSubAgentName.MaxLength = 350
                Me.columnqCommAssetClass.AllowDBNull = false
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnAccountCAT.AllowDBNull = false
                Me.columnAccountCAT.MaxLength = 100
                Me.columnqCurrencyCode.AllowDBNull = false
                ' A currency code longer than three characters is rejected.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCovenantCode.ReadOnly = true
                Me.columnCovenantCode.MaxLength = 100
                Me.columnSubAgentSales.AllowDBNull = false
                Me.columnTotalSalesComm.AllowDBNull = false
                Me.columnTotalSalesCommTax.AllowDBNull = false
                ' The tax-inclusive total is read-only, while the commission and tax columns it
                ' sits beside must be non-null and stay editable.
                Me.columnTotalSalesCommIncTax.ReadOnly = true
                Me.columnSubAgentSalesComm.AllowDBNull = false
                Me.columnSubAgentSalesCommTax.AllowDBNull = false
                Me.columnSubAgentSalesCommIncTax.ReadOnly = true
                Me.columnAgencySharingRate.AllowDBNull = false
                Me.columnOverrideRate.AllowDBNull = false
                Me.columnOverrideComm.AllowDBNull = false
                Me.columnOverrideCommTax.AllowDBNull = false
                Me.columnOverrideCommIncTax.ReadOnly = true
                ' PaymentID must be present on every row and holds at most 19 characters.
                Me.columnPaymentID.AllowDBNull = false
                Me.columnPaymentID.MaxLength = 19
                ' Both Short flag columns, PaymentFlag and ExternalFlag, must be non-null.
                Me.columnPaymentFlag.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnCommAssetClassDesc.ReadOnly = true
                Me.columnCommAssetClassDesc.MaxLength = 50
                Me.columnExternalFlag.AllowDBNull = false
                Me.columnReferenceNo.ReadOnly = true
                Me.columnReferenceNo.MaxLength = 100
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                ' qCPCode is read-only like the name columns, while the other code columns such as
                ' qStockCode are required and stay editable.
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 50
                Me.columnCPName.ReadOnly = true
                Me.columnCPName.MaxLength = 350
                ' UploadFileName has only a length limit, so it is one of the few text columns
                ' that can be both null and edited after the row is attached.
                Me.columnUploadFileName.MaxLength = 500
                Me.columnCommIncTax.ReadOnly = true
                Me.columnNetAgentRate.ReadOnly = true
                Me.columnBusinessType.ReadOnly = true
                Me.columnBusinessType.MaxLength = 8
                ' The debit bank account number is required on every row.
                Me.columnDebitBankAccNo.AllowDBNull = false
                Me.columnDebitBankAccNo.MaxLength = 50
                Me.columnPaidStatus.ReadOnly = true
                Me.columnPaidStatus.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row with this table's schema; it does not join Rows until it
            ''' is passed to AddspGetAgentOvrPaymentDetailsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetAgentOvrPaymentDetailsRow() As spGetAgentOvrPaymentDetailsRow
                ' Until the row is added, Find does not see it and the key rule is not checked
                ' against it.
                Return CType(Me.NewRow,spGetAgentOvrPaymentDetailsRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is why every row in this table is the typed row
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetAgentOvrPaymentDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it builds arrays
            ''' of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGetAgentOvrPaymentDetailsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first, then the typed event, so untyped RowChanged subscribers
                ' see the change before typed ones do.
                MyBase.OnRowChanged(e)
                ' RaiseEvent already does nothing when there are no handlers; checking first
                ' avoids building the typed event args when nothing is listening.
                If (Not (Me.spGetAgentOvrPaymentDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetAgentOvrPaymentDetailsRowChanged(Me, New spGetAgentOvrPaymentDetailsRowChangeEvent(CType(e.Row,spGetAgentOvrPaymentDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, and an exception thrown by a handler reaches the
            ''' code that made the edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Base handlers again run before the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetAgentOvrPaymentDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentOvrPaymentDetailsRowChanging(Me, New spGetAgentOvrPaymentDetailsRowChangeEvent(CType(e.Row,spGetAgentOvrPaymentDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a delete, e.Row is in Deleted state, so handlers must read its values with
            ''' DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base event fires before the typed one, matching the other overrides.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetAgentOvrPaymentDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetAgentOvrPaymentDetailsRowDeleted(Me, New spGetAgentOvrPaymentDetailsRowChangeEvent(CType(e.Row,spGetAgentOvrPaymentDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row still holds current values, before it is marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' As in the other overrides, base notification comes before the typed event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetAgentOvrPaymentDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentOvrPaymentDetailsRowDeleting(Me, New spGetAgentOvrPaymentDetailsRowChangeEvent(CType(e.Row,spGetAgentOvrPaymentDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table entirely, unlike Delete, which only marks it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetAgentOvrPaymentDetailsRow(ByVal row As spGetAgentOvrPaymentDetailsRow)
                ' Rows.Remove works like Delete followed by AcceptChanges, so no deleted row is
                ' left behind for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
