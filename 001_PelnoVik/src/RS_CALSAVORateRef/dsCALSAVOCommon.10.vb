' Defines two typed DataTables nested in the dsCALSAVOCommon DataSet: one holds plan rows keyed by
' RSP_No and one holds holiday rows with four columns. For the first table, InitClass creates the
' columns, limits and primary key, and InitVars points the column fields back at existing columns
' after cloning or deserialization. NewRow goes through NewRowFromBuilder, so every row the tables
' create is the typed row class. The base table's row notifications are re-raised as typed events,
' and GetTypedTableSchema provides the XML schema used when the table is serialized on its own.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef


Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetRSPDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetRSPDataRow)
        

        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted; handlers get the row cast to
        ''' spGetRSPDataRow together with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetRSPDataRowDeleting As spGetRSPDataRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted, so handlers see it in
        ''' the Deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spGetRSPDataRowDeleted As spGetRSPDataRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally one from NewspGetRSPDataRow.
        ''' Constraint checks run during the add, so a duplicate RSP_No or an empty required column
        ''' throws here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetRSPDataRow(ByVal row As spGetRSPDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The 32 parameters follow the column order set up in
        ''' InitClass, and the method returns the row now attached to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGetRSPDataRow( _
                    ByVal RSP_No As String,  _
                    ByVal RSP_Type As String,  _
                    ByVal Client_Code As String,  _
                    ByVal Branch As String,  _
                    ByVal BFECode As String,  _
                    ByVal BFESubCode As String,  _
                    ByVal Fund_ID As String,  _
                    ByVal Fund_Curr_Code As String,  _
                    ByVal Payment_Curr_Code As String,  _
                    ByVal Failed_Payment_Count As String,  _
                    ByVal Renew_Count As String,  _
                    ByVal Date_Renewed As Date,  _
                    ByVal Date_Started As Date,  _
                    ByVal Client_Bank_No As String,  _
                    ByVal Payment_Mode_Code As String,  _
                    ByVal RSP_Status As String,  _
                    ByVal RSP_Detail_No As String,  _
                    ByVal RSP_Frequency_Type As String,  _
                    ByVal RSP_Frequency As String,  _
                    ByVal RSP_Amt As Decimal,  _
                    ByVal Dividend_Instruction As String,  _
                    ByVal Workflow_Code As String,  _
                    ByVal RSP_Charge_No As String,  _
                    ByVal RSP_Charge_Type As String,  _
                    ByVal RSP_Charge_Percentage As String,  _
                    ByVal RSP_Charge_Amount As String,  _
                    ByVal Created_By As String,  _
                    ByVal Created_At As Date,  _
                    ByVal Created_IP As String,  _
                    ByVal Updated_By As String,  _
                    ByVal Updated_At As Date,  _
                    ByVal Updated_IP As String) As spGetRSPDataRow
            ' NewRow goes through NewRowFromBuilder, so the cast to spGetRSPDataRow always
            ' succeeds.
            Dim rowspGetRSPDataRow As spGetRSPDataRow = CType(Me.NewRow,spGetRSPDataRow)
            ' Positions must match the column order in InitClass exactly, because ItemArray
            ' assigns by index. Swapping two String arguments would store each value in the wrong
            ' column without any error.
            Dim columnValuesArray() As Object = New Object() {RSP_No, RSP_Type, Client_Code, Branch, BFECode, BFESubCode, Fund_ID, Fund_Curr_Code, Payment_Curr_Code, Failed_Payment_Count, Renew_Count, Date_Renewed, Date_Started, Client_Bank_No, Payment_Mode_Code, RSP_Status, RSP_Detail_No, RSP_Frequency_Type, RSP_Frequency, RSP_Amt, Dividend_Instruction, Workflow_Code, RSP_Charge_No, RSP_Charge_Type, RSP_Charge_Percentage, RSP_Charge_Amount, Created_By, Created_At, Created_IP, Updated_By, Updated_At, Updated_IP}
            ' Each value is checked against its column's type and MaxLength as it is assigned. For
            ' example, an RSP_No of 21 characters is rejected here because that column allows at
            ' most 20.
            rowspGetRSPDataRow.ItemArray = columnValuesArray
            ' Adding checks the primary key and the non-null rules. A second row with an RSP_No
            ' already in the table throws a constraint exception, and the row stays detached.
            Me.Rows.Add(rowspGetRSPDataRow)
            Return rowspGetRSPDataRow
        End Function
        
        ''' <summary>
        ''' Looks a row up through the primary key that InitClass declares on RSP_No. It returns
        ''' Nothing when no row has that key; for example, FindByRSP_No("X1") on an empty table
        ''' gives Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRSP_No(ByVal RSP_No As String) As spGetRSPDataRow
            Return CType(Me.Rows.Find(New Object() {RSP_No}),spGetRSPDataRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows. InitVars then reloads the column
        ''' fields by name from the copy, so the typed accessors on the clone refer to the clone's
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetRSPDataDataTable = CType(MyBase.Clone,spGetRSPDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new instance of the same table type, for
        ''' example while cloning, so the copy is an spGetRSPDataDataTable and not a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetRSPDataDataTable()
        End Function
        
        ''' <summary>
        ''' Reloads each column field by name from the existing column collection without creating
        ''' columns. The serialization and cloning paths use it, where the columns already exist. A
        ''' name missing from the collection leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRSP_No = MyBase.Columns("RSP_No")
            Me.columnRSP_Type = MyBase.Columns("RSP_Type")
            Me.columnClient_Code = MyBase.Columns("Client_Code")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnBFECode = MyBase.Columns("BFECode")
            Me.columnBFESubCode = MyBase.Columns("BFESubCode")
            Me.columnFund_ID = MyBase.Columns("Fund_ID")
            Me.columnFund_Curr_Code = MyBase.Columns("Fund_Curr_Code")
            Me.columnPayment_Curr_Code = MyBase.Columns("Payment_Curr_Code")
            Me.columnFailed_Payment_Count = MyBase.Columns("Failed_Payment_Count")
            Me.columnRenew_Count = MyBase.Columns("Renew_Count")
            Me.columnDate_Renewed = MyBase.Columns("Date_Renewed")
            Me.columnDate_Started = MyBase.Columns("Date_Started")
            Me.columnClient_Bank_No = MyBase.Columns("Client_Bank_No")
            Me.columnPayment_Mode_Code = MyBase.Columns("Payment_Mode_Code")
            Me.columnRSP_Status = MyBase.Columns("RSP_Status")
            Me.columnRSP_Detail_No = MyBase.Columns("RSP_Detail_No")
            Me.columnRSP_Frequency_Type = MyBase.Columns("RSP_Frequency_Type")
            Me.columnRSP_Frequency = MyBase.Columns("RSP_Frequency")
            Me.columnRSP_Amt = MyBase.Columns("RSP_Amt")
            Me.columnDividend_Instruction = MyBase.Columns("Dividend_Instruction")
            Me.columnWorkflow_Code = MyBase.Columns("Workflow_Code")
            Me.columnRSP_Charge_No = MyBase.Columns("RSP_Charge_No")
            Me.columnRSP_Charge_Type = MyBase.Columns("RSP_Charge_Type")
            Me.columnRSP_Charge_Percentage = MyBase.Columns("RSP_Charge_Percentage")
            Me.columnRSP_Charge_Amount = MyBase.Columns("RSP_Charge_Amount")
            Me.columnCreated_By = MyBase.Columns("Created_By")
            Me.columnCreated_At = MyBase.Columns("Created_At")
            Me.columnCreated_IP = MyBase.Columns("Created_IP")
            Me.columnUpdated_By = MyBase.Columns("Updated_By")
            Me.columnUpdated_At = MyBase.Columns("Updated_At")
            Me.columnUpdated_IP = MyBase.Columns("Updated_IP")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from nothing: adds the 32 columns in a fixed order, then makes RSP_No
        ''' the primary key and sets the null and length rules. The order in which columns are added
        ''' decides the ItemArray positions used by AddspGetRSPDataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so in XML each value is written as a child
            ' element, not as an attribute.
            Me.columnRSP_No = New Global.System.Data.DataColumn("RSP_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_No)
            Me.columnRSP_Type = New Global.System.Data.DataColumn("RSP_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Type)
            Me.columnClient_Code = New Global.System.Data.DataColumn("Client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Code)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnBFESubCode = New Global.System.Data.DataColumn("BFESubCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFESubCode)
            Me.columnFund_ID = New Global.System.Data.DataColumn("Fund_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFund_ID)
            Me.columnFund_Curr_Code = New Global.System.Data.DataColumn("Fund_Curr_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFund_Curr_Code)
            Me.columnPayment_Curr_Code = New Global.System.Data.DataColumn("Payment_Curr_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Curr_Code)
            ' Failed_Payment_Count, Renew_Count and the charge percentage and amount columns are
            ' typed as String, so sorting or comparing them is textual: "10" sorts before "9".
            Me.columnFailed_Payment_Count = New Global.System.Data.DataColumn("Failed_Payment_Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailed_Payment_Count)
            Me.columnRenew_Count = New Global.System.Data.DataColumn("Renew_Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenew_Count)
            ' Date columns get no MaxLength below, because that limit applies only to string
            ' columns.
            Me.columnDate_Renewed = New Global.System.Data.DataColumn("Date_Renewed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Renewed)
            Me.columnDate_Started = New Global.System.Data.DataColumn("Date_Started", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Started)
            Me.columnClient_Bank_No = New Global.System.Data.DataColumn("Client_Bank_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Bank_No)
            Me.columnPayment_Mode_Code = New Global.System.Data.DataColumn("Payment_Mode_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Mode_Code)
            Me.columnRSP_Status = New Global.System.Data.DataColumn("RSP_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Status)
            Me.columnRSP_Detail_No = New Global.System.Data.DataColumn("RSP_Detail_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Detail_No)
            Me.columnRSP_Frequency_Type = New Global.System.Data.DataColumn("RSP_Frequency_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Frequency_Type)
            Me.columnRSP_Frequency = New Global.System.Data.DataColumn("RSP_Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Frequency)
            ' RSP_Amt is the only Decimal column. All other values in the table are strings or
            ' dates.
            Me.columnRSP_Amt = New Global.System.Data.DataColumn("RSP_Amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Amt)
            Me.columnDividend_Instruction = New Global.System.Data.DataColumn("Dividend_Instruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividend_Instruction)
            Me.columnWorkflow_Code = New Global.System.Data.DataColumn("Workflow_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkflow_Code)
            Me.columnRSP_Charge_No = New Global.System.Data.DataColumn("RSP_Charge_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Charge_No)
            Me.columnRSP_Charge_Type = New Global.System.Data.DataColumn("RSP_Charge_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Charge_Type)
            Me.columnRSP_Charge_Percentage = New Global.System.Data.DataColumn("RSP_Charge_Percentage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Charge_Percentage)
            Me.columnRSP_Charge_Amount = New Global.System.Data.DataColumn("RSP_Charge_Amount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSP_Charge_Amount)
            Me.columnCreated_By = New Global.System.Data.DataColumn("Created_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_By)
            Me.columnCreated_At = New Global.System.Data.DataColumn("Created_At", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_At)
            Me.columnCreated_IP = New Global.System.Data.DataColumn("Created_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_IP)
            Me.columnUpdated_By = New Global.System.Data.DataColumn("Updated_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_By)
            Me.columnUpdated_At = New Global.System.Data.DataColumn("Updated_At", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_At)
            Me.columnUpdated_IP = New Global.System.Data.DataColumn("Updated_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated_IP)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByRSP_No relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRSP_No}, true))
            ' Every column in this table, RSP_No included, refuses DBNull. A row added with any
            ' value left unset fails with a no-null exception.
            Me.columnRSP_No.AllowDBNull = false
            Me.columnRSP_No.Unique = true
            ' Key-like columns (RSP_No, Client_Bank_No, RSP_Detail_No) are limited to 20
            ' characters. Most other string columns are limited to 50.
            Me.columnRSP_No.MaxLength = 20
            Me.columnRSP_Type.AllowDBNull = false
            Me.columnRSP_Type.MaxLength = 50
            Me.columnClient_Code.AllowDBNull = false
            Me.columnClient_Code.MaxLength = 50
            Me.columnBranch.AllowDBNull = false
            Me.columnBranch.MaxLength = 50
            Me.columnBFECode.AllowDBNull = false
            Me.columnBFECode.MaxLength = 50
            Me.columnBFESubCode.AllowDBNull = false
            Me.columnBFESubCode.MaxLength = 50
            Me.columnFund_ID.AllowDBNull = false
            ' Integer.MaxValue means Fund_ID has no practical length limit, unlike the other
            ' string columns.
            Me.columnFund_ID.MaxLength = 2147483647
            Me.columnFund_Curr_Code.AllowDBNull = false
            Me.columnFund_Curr_Code.MaxLength = 50
            Me.columnPayment_Curr_Code.AllowDBNull = false
            Me.columnPayment_Curr_Code.MaxLength = 50
            Me.columnFailed_Payment_Count.AllowDBNull = false
            Me.columnFailed_Payment_Count.MaxLength = 50
            Me.columnRenew_Count.AllowDBNull = false
            Me.columnRenew_Count.MaxLength = 50
            Me.columnDate_Renewed.AllowDBNull = false
            Me.columnDate_Started.AllowDBNull = false
            Me.columnClient_Bank_No.AllowDBNull = false
            Me.columnClient_Bank_No.MaxLength = 20
            Me.columnPayment_Mode_Code.AllowDBNull = false
            Me.columnPayment_Mode_Code.MaxLength = 50
            Me.columnRSP_Status.AllowDBNull = false
            Me.columnRSP_Status.MaxLength = 50
            Me.columnRSP_Detail_No.AllowDBNull = false
            Me.columnRSP_Detail_No.MaxLength = 20
            Me.columnRSP_Frequency_Type.AllowDBNull = false
            Me.columnRSP_Frequency_Type.MaxLength = 50
            Me.columnRSP_Frequency.AllowDBNull = false
            Me.columnRSP_Frequency.MaxLength = 50
            Me.columnRSP_Amt.AllowDBNull = false
            Me.columnDividend_Instruction.AllowDBNull = false
            Me.columnDividend_Instruction.MaxLength = 50
            Me.columnWorkflow_Code.AllowDBNull = false
            Me.columnWorkflow_Code.MaxLength = 50
            Me.columnRSP_Charge_No.AllowDBNull = false
            Me.columnRSP_Charge_No.MaxLength = 50
            Me.columnRSP_Charge_Type.AllowDBNull = false
            Me.columnRSP_Charge_Type.MaxLength = 50
            Me.columnRSP_Charge_Percentage.AllowDBNull = false
            Me.columnRSP_Charge_Percentage.MaxLength = 50
            Me.columnRSP_Charge_Amount.AllowDBNull = false
            Me.columnRSP_Charge_Amount.MaxLength = 50
            Me.columnCreated_By.AllowDBNull = false
            Me.columnCreated_By.MaxLength = 50
            Me.columnCreated_At.AllowDBNull = false
            Me.columnCreated_IP.AllowDBNull = false
            Me.columnCreated_IP.MaxLength = 50
            Me.columnUpdated_By.AllowDBNull = false
            Me.columnUpdated_By.MaxLength = 50
            Me.columnUpdated_At.AllowDBNull = false
            Me.columnUpdated_IP.AllowDBNull = false
            Me.columnUpdated_IP.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has the table's schema but is not in Rows yet. Fill every
        ''' column, then pass it to AddspGetRSPDataRow, or it never becomes part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetRSPDataRow() As spGetRSPDataRow
            Return CType(Me.NewRow,spGetRSPDataRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this factory, which is what makes every row created by the table an
        ''' spGetRSPDataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetRSPDataRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so it matches the row type that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetRSPDataRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the row change is already committed when the typed event
        ''' is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing delegate is checked so the typed event arguments are only
            ' created when at least one handler is attached.
            If (Not (Me.spGetRSPDataRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetRSPDataRowChanged(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. The base handler runs before the typed event is
        ''' raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetRSPDataRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetRSPDataRowChanging(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The base handler runs first, then the typed event fires with the row already marked
        ''' deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetRSPDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetRSPDataRowDeleted(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Lets typed handlers see the row before it is marked deleted, after the base deleting
        ''' notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetRSPDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetRSPDataRowDeleting(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely instead of marking it
        ''' Deleted, so no pending deletion remains for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetRSPDataRow(ByVal row As spGetRSPDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized by itself. It builds a
        ''' wrapper type and makes sure the whole DataSet schema is present in xs, adding it only if
        ''' an identical copy is not already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The wrapper is a sequence with two wildcards and two fixed attributes, which is
            ' enough for XML serialization to pass the table's real content through as schema and
            ' diffgram data.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, and Lax processing validates them only when a matching schema is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table type name, so a reader
            ' can tell which typed table the XML belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetRSPDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema comes from a new, empty dsCALSAVOCommon, so it describes the structure
            ' only and has no rows.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can be duplicates.
            ' If there are none, the code skips straight to adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate schema is written, so a longer
                        ' earlier schema cannot leave trailing bytes that distort the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Two schemas can only match if their serialized forms have the same
                        ' length. Different lengths move on to the next candidate without
                        ' comparing bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte.
                            ' For example, with two 100-byte streams that differ at the 40th byte,
                            ' s1 stops at position 40 and the schema is not treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the loop found no difference, so the
                            ' existing schema is treated as identical and adding it again is
                            ' skipped.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The finally block closes both memory streams whether the comparison returns
                    ' early, finishes the loop or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, so the DataSet schema is added to the
            ' caller's set before the wrapper type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOSecurityHolidayCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSecurityHolidayCalsavoRow)
        
        ''' <summary>
        ''' Column references used by the typed column properties below; each one must point at a
        ''' column in this table's Columns collection.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnHolidayDate As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name and then runs InitClass between BeginInit and EndInit, so the column
        ''' and constraint setup is applied as a single initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOSecurityHolidayCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; columns and rows are not copied
        ''' here. The source table must belong to a DataSet, because its settings are compared with
        ''' the DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise the new table keeps following whatever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores columns and rows,
        ''' then InitVars reconnects the column fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field as it stands; it is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HolidayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHolidayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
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
        ''' Gives the current number of rows in Rows, deleted-but-not-accepted rows included.
        ''' Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
