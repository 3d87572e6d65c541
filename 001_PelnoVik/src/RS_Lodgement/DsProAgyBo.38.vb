' Represents one result set as a strongly typed table, nested inside the typed DataSet DsProAgyBo
' and built on TypedTableBase so each row is an spGetAgentOvrPaymentDetailsRow. Callers reach
' columns through the read-only column properties and rows through the typed indexer. They add
' rows either as a finished row object or as forty separate values, and look a row up by its
' qOverrideID key. Each column property returns a field that InitVars fills by looking the column
' up by name, so those fields are correct only after InitVars has run against the table's current
' Columns collection. Clone depends on CreateInstance to produce the derived type, then calls
' InitVars so the copy's fields point at its own columns.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetAgentOvrPaymentDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetAgentOvrPaymentDetailsRow)
            
            ''' <summary>
            ''' Returns the cached DataColumn that InitVars looked up under the name
            ''' "OverrideCommTax". It is a field read, not a search, so it stays cheap inside row
            ''' loops.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideCommTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommIncTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the column that InitVars bound to "OverrideCommIncTax". The field is
                    ' only as current as the last InitVars call.
                    Return Me.columnOverrideCommIncTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentIDColumn() As Global.System.Data.DataColumn
                Get
                    ' PaymentID is a String column. Its value arrives as the twenty-fourth
                    ' argument (array index 23) of the value-list Add overload.
                    Return Me.columnPaymentID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' PaymentFlag is declared Short in the Add overload. Row values for it are
                    ' therefore boxed Int16, and the column's DataType must accept that.
                    Return Me.columnPaymentFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field that InitVars bound to the "qFundCode" column name.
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
            Public ReadOnly Property CommAssetClassDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAssetClassDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExternalFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' ExternalFlag, like PaymentFlag, is passed as a Short by the Add overload, at
                    ' array index 28.
                    Return Me.columnExternalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field that InitVars bound to "qStockCode". If a column of that
                    ' name is absent, the lookup in InitVars leaves this field Nothing.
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
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound to the "CPName" column, which sits at array index 33
                    ' in the Add overload.
                    Return Me.columnCPName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadFileName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommIncTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' CommIncTax is a Decimal column, at array index 35 of the value list.
                    Return Me.columnCommIncTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAgentRateColumn() As Global.System.Data.DataColumn
                Get
                    ' NetAgentRate is passed as a Double rather than a Decimal, so it follows
                    ' binary floating-point rounding, unlike the Decimal amount columns.
                    Return Me.columnNetAgentRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BusinessTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBusinessType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound to "DebitBankAccNo". Like the other String columns,
                    ' its value is stored exactly as passed.
                    Return Me.columnDebitBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidStatusColumn() As Global.System.Data.DataColumn
                Get
                    ' PaidStatus is the last of the forty values, at array index 39. It must
                    ' remain last, to match the order of InitVars and of columnValuesArray.
                    Return Me.columnPaidStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted. Browsable(false) keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentOvrPaymentDetailsRow
                Get
                    ' Indexes into Rows and casts the result to the typed row. An index below zero
                    ' or at or beyond Count makes DataRowCollection throw an
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),spGetAgentOvrPaymentDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler delegate type, so a single handler method can
            ''' subscribe to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowChanging As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowChanged As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowDeleting As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentOvrPaymentDetailsRowDeleted As spGetAgentOvrPaymentDetailsRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentOvrPaymentDetailsRow(ByVal row As spGetAgentOvrPaymentDetailsRow)
                ' Adds an existing row object. DataRowCollection.Add throws an ArgumentException
                ' if the row already belongs to this table or to another table. It throws a
                ' ConstraintException if the row breaks an enforced constraint, such as a
                ' duplicate qOverrideID key.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow creates a detached row with this table's schema. The cast to the typed
                ' row relies on this table producing spGetAgentOvrPaymentDetailsRow instances.
                Dim rowspGetAgentOvrPaymentDetailsRow As spGetAgentOvrPaymentDetailsRow = CType(Me.NewRow,spGetAgentOvrPaymentDetailsRow)
                ' The array order must match the column ordinal order exactly, because ItemArray
                ' assigns by position. For example, CloseDate is element 1 and therefore lands in
                ' column 1, which is bound to "CloseDate" in InitVars. The forty parameters fill
                ' indexes 0 through 39, matching the forty columns bound in InitVars. Because
                ' Date, Decimal, Double and Short parameters cannot be Nothing, this overload
                ' never stores DBNull in those columns. To leave one of them null, a caller must
                ' set it on the row itself.
                Dim columnValuesArray() As Object = New Object() {qOverrideID, CloseDate, qEventTrxID, qAgentCode, AgentName, qSubAgentcode, SubAgentName, qCommAssetClass, AccountCAT, qCurrencyCode, CovenantCode, SubAgentSales, TotalSalesComm, TotalSalesCommTax, TotalSalesCommIncTax, SubAgentSalesComm, SubAgentSalesCommTax, SubAgentSalesCommIncTax, AgencySharingRate, OverrideRate, OverrideComm, OverrideCommTax, OverrideCommIncTax, PaymentID, PaymentFlag, qFundCode, FundName, CommAssetClassDesc, ExternalFlag, ReferenceNo, qStockCode, StockName, qCPCode, CPName, UploadFileName, CommIncTax, NetAgentRate, BusinessType, DebitBankAccNo, PaidStatus}
                ' Setting ItemArray before Add fills the row while it is still detached, so
                ' constraints are checked once, against the complete row. A value that cannot be
                ' converted to its column's type throws an ArgumentException here, and the row is
                ' never added.
                rowspGetAgentOvrPaymentDetailsRow.ItemArray = columnValuesArray
                ' Add is where key and constraint checks happen. A duplicate qOverrideID throws at
                ' this point, after the row has already been filled.
                Me.Rows.Add(rowspGetAgentOvrPaymentDetailsRow)
                ' Returns the row now attached to the table, so callers can keep editing it. Later
                ' edits change its RowState from Added only after AcceptChanges.
                Return rowspGetAgentOvrPaymentDetailsRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As spGetAgentOvrPaymentDetailsRow
                ' Wraps the single key value in a one-element array, which matches a one-column
                ' primary key. Find returns Nothing when no row has that key. It throws
                ' MissingPrimaryKeyException if the table has no primary key defined.
                Return CType(Me.Rows.Find(New Object() {qOverrideID}),spGetAgentOvrPaymentDetailsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema and constraints but no rows. It obtains the new
                ' object through CreateInstance, which is why the cast to the typed table
                ' succeeds.
                Dim cln As spGetAgentOvrPaymentDetailsDataTable = CType(MyBase.Clone,spGetAgentOvrPaymentDetailsDataTable)
                ' The clone holds its own DataColumn objects. InitVars points the clone's column
                ' fields at those objects; without this call, its column properties would not
                ' refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable calls CreateInstance when it needs a fresh table of the same type, as
                ' Clone does. Without this override, the base class would produce a plain
                ' DataTable, and the cast in Clone would fail.
                Return New spGetAgentOvrPaymentDetailsDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. DataColumnCollection returns Nothing for an
                ' unknown name, so a renamed or missing column leaves its field Nothing instead of
                ' raising an error. Its property then returns Nothing too.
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
                ' The order of these assignments is not significant for binding, since each is by
                ' name. Keeping it aligned with the Add overload's array makes positional
                ' mismatches easy to spot.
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
                ' PaidStatus is bound last, mirroring its final position at index 39 in the
                ' value-list Add overload.
                Me.columnPaidStatus = MyBase.Columns("PaidStatus")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
