' Defines the RSP table inside the DsProUTFFo DataSet: 32 typed columns, typed row access, add and
' find helpers, cloning, and the code that builds and rebinds the schema. InitClass creates the
' columns in a fixed order, adds them to the base Columns collection and sets their rules. RSP_No
' is the primary key, every column rejects nulls, and most string columns have a length cap. Each
' column field is read by a Column property. InitVars re-reads the same fields by name from
' whatever Columns collection the table holds, which keeps the accessors valid after Clone.
' NewRowFromBuilder makes every row a TrnRSPRow, and the typed casts in Item, AddTrnRSPRow,
' FindByRSP_No and NewTrnRSPRow all rely on that.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TrnRSPDataTable
            Inherits Global.System.Data.TypedTableBase(Of TrnRSPRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Failed_Payment_CountColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field that InitClass or InitVars bound. The column holds String
                    ' with MaxLength 50, not a number, so sorting or comparing in the table
                    ' follows text order: "10" sorts before "9". Callers must parse the value
                    ' before doing arithmetic on it.
                    Return Me.columnFailed_Payment_Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Renew_CountColumn() As Global.System.Data.DataColumn
                Get
                    ' Like Failed_Payment_Count, this is a String column capped at 50 characters
                    ' and not null, so a renewal count arrives as text and has to be parsed before
                    ' use.
                    Return Me.columnRenew_Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Date_RenewedColumn() As Global.System.Data.DataColumn
                Get
                    ' Date column with AllowDBNull false. Every row must carry a real date, and
                    ' because the AddTrnRSPRow parameter is a Date value type, that overload
                    ' always supplies one, even if it is only the default date.
                    Return Me.columnDate_Renewed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Date_StartedColumn() As Global.System.Data.DataColumn
                Get
                    ' Date column, same rules as Date_Renewed: no length cap, which applies only
                    ' to strings, and no null allowed.
                    Return Me.columnDate_Started
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Client_Bank_NoColumn() As Global.System.Data.DataColumn
                Get
                    ' String column capped at 20 characters in InitClass, shorter than the 50 used
                    ' for most codes. A 21-character bank number makes the assignment throw
                    ' ArgumentException.
                    Return Me.columnClient_Bank_No
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Payment_Mode_CodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayment_Mode_Code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_StatusColumn() As Global.System.Data.DataColumn
                Get
                    ' String column capped at 50 characters; any value is accepted, since the
                    ' table enforces no list of allowed statuses.
                    Return Me.columnRSP_Status
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Detail_NoColumn() As Global.System.Data.DataColumn
                Get
                    ' String column capped at 20 characters, the same cap as RSP_No and
                    ' Client_Bank_No.
                    Return Me.columnRSP_Detail_No
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Frequency_TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSP_Frequency_Type
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Text column, not numeric. Its meaning depends on RSP_Frequency_Type, and
                    ' nothing in the table links or checks the two.
                    Return Me.columnRSP_Frequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_AmtColumn() As Global.System.Data.DataColumn
                Get
                    ' The only Decimal column in the table. It keeps exact base-10 amounts, so 0.1
                    ' + 0.2 stays 0.3, and it cannot be null.
                    Return Me.columnRSP_Amt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Dividend_InstructionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDividend_Instruction
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Workflow_CodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWorkflow_Code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Charge_NoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSP_Charge_No
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Charge_TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRSP_Charge_Type
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Charge_PercentageColumn() As Global.System.Data.DataColumn
                Get
                    ' Stored as String, capped at 50 characters, so a value such as "2.5" is text
                    ' and must be parsed before any charge is worked out from RSP_Amt.
                    Return Me.columnRSP_Charge_Percentage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RSP_Charge_AmountColumn() As Global.System.Data.DataColumn
                Get
                    ' Also a String column, unlike RSP_Amt, which is Decimal. Mixing the two in
                    ' arithmetic needs an explicit conversion.
                    Return Me.columnRSP_Charge_Amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_ByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreated_By
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_AtColumn() As Global.System.Data.DataColumn
                Get
                    ' Date column, non-null, set through the Created_At parameter of AddTrnRSPRow
                    ' or on a row from NewTrnRSPRow.
                    Return Me.columnCreated_At
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_IPColumn() As Global.System.Data.DataColumn
                Get
                    ' String column of up to 50 characters, which leaves room for an IPv6 text
                    ' address of 39 characters.
                    Return Me.columnCreated_IP
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_ByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpdated_By
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_AtColumn() As Global.System.Data.DataColumn
                Get
                    ' Date column that must be filled even on a new row, since AllowDBNull is
                    ' false here too.
                    Return Me.columnUpdated_At
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_IPColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpdated_IP
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted but not yet
                    ' accepted; an empty table gives 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TrnRSPRow
                Get
                    ' The cast cannot fail for rows made by this table, because NewRowFromBuilder
                    ' always builds TrnRSPRow. An index below 0 or at or above Count makes the
                    ' base collection throw IndexOutOfRangeException.
                    Return CType(Me.Rows(index),TrnRSPRow)
                End Get
            End Property
            
            ''' <summary>
            ''' First of four typed events that share the TrnRSPRowChangeEventHandler delegate, so
            ''' one handler method can serve the changing, changed, deleting and deleted stages.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnRSPRowChanging As TrnRSPRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnRSPRowChanged As TrnRSPRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnRSPRowDeleting As TrnRSPRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnRSPRowDeleted As TrnRSPRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTrnRSPRow(ByVal row As TrnRSPRow)
                ' Adds a row already built with NewTrnRSPRow. The base collection checks it here:
                ' a duplicate or null RSP_No, a null in any other column, or a row already owned
                ' by a table makes Rows.Add throw, and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTrnRSPRow( _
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
                        ByVal Updated_IP As String) As TrnRSPRow
                ' NewRow gives a detached row that already has this table's 32 columns, and the
                ' cast holds because NewRowFromBuilder builds TrnRSPRow.
                Dim rowTrnRSPRow As TrnRSPRow = CType(Me.NewRow,TrnRSPRow)
                ' Values are positional and must follow the column order set in InitClass: index 0
                ' is RSP_No, 11 is Date_Renewed, 19 is RSP_Amt and 31 is Updated_IP. Swapping two
                ' String parameters here would store each in the other's column without any error.
                Dim columnValuesArray() As Object = New Object() {RSP_No, RSP_Type, Client_Code, Branch, BFECode, BFESubCode, Fund_ID, Fund_Curr_Code, Payment_Curr_Code, Failed_Payment_Count, Renew_Count, Date_Renewed, Date_Started, Client_Bank_No, Payment_Mode_Code, RSP_Status, RSP_Detail_No, RSP_Frequency_Type, RSP_Frequency, RSP_Amt, Dividend_Instruction, Workflow_Code, RSP_Charge_No, RSP_Charge_Type, RSP_Charge_Percentage, RSP_Charge_Amount, Created_By, Created_At, Created_IP, Updated_By, Updated_At, Updated_IP}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength.
                ' A 25-character RSP_No fails here, before the row is ever added.
                rowTrnRSPRow.ItemArray = columnValuesArray
                ' Constraints are checked at this point. A second row with RSP_No "A1" is rejected
                ' by the primary key, and a missing value in any column is rejected because every
                ' column disallows nulls.
                Me.Rows.Add(rowTrnRSPRow)
                ' Returns the same row object that is now in Rows, so later changes to it also
                ' change the table.
                Return rowTrnRSPRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSP_No(ByVal RSP_No As String) As TrnRSPRow
                ' Rows.Find searches the primary key that the UniqueConstraint in InitClass sets
                ' on RSP_No and returns Nothing when no row matches. Unless CaseSensitive is
                ' turned on for the table or its DataSet, "rsp1" also finds a row keyed "RSP1".
                Return CType(Me.Rows.Find(New Object() {RSP_No}),TrnRSPRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone uses CreateInstance to make the new table, then copies the schema
                ' with new DataColumn objects and no rows. The cast holds because CreateInstance
                ' returns TrnRSPDataTable.
                Dim cln As TrnRSPDataTable = CType(MyBase.Clone,TrnRSPDataTable)
                ' Re-points the clone's column fields at its own columns by name. Without this
                ' step, the clone's Column properties would not return the columns actually in its
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, so
                ' Clone and copy operations yield TrnRSPDataTable instead of a plain DataTable.
                Return New TrnRSPDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by its exact schema name. If a name is missing from the
                ' collection, the lookup returns Nothing, and the matching Column property then
                ' returns Nothing as well. The names here must stay in step with InitClass.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are created and added in this order, and that order defines the
                ' positions AddTrnRSPRow relies on. Nothing as the expression means plain stored
                ' values, and MappingType.Element writes each one as a child XML element.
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
                Me.columnFailed_Payment_Count = New Global.System.Data.DataColumn("Failed_Payment_Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFailed_Payment_Count)
                Me.columnRenew_Count = New Global.System.Data.DataColumn("Renew_Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRenew_Count)
                ' First Date column. Date_Started, Created_At and Updated_At use the same type,
                ' and none of them has a MaxLength.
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
                ' Decimal type, unlike the charge amount and percentage columns, which are String.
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
                ' The final true makes this unique constraint the table's primary key on RSP_No,
                ' which is what Rows.Find in FindByRSP_No needs. Adding a second row with the same
                ' RSP_No then throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRSP_No}, true))
                ' The key column rejects DBNull, so a key must be set before the row is added.
                Me.columnRSP_No.AllowDBNull = false
                Me.columnRSP_No.Unique = true
                ' A 20-character cap: setting a 21-character RSP_No throws ArgumentException at
                ' assignment time.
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
                ' 2147483647 is Int32.MaxValue, so Fund_ID in practice has no length cap, unlike
                ' the 50-character cap on the other codes.
                Me.columnFund_ID.MaxLength = 2147483647
                Me.columnFund_Curr_Code.AllowDBNull = false
                Me.columnFund_Curr_Code.MaxLength = 50
                Me.columnPayment_Curr_Code.AllowDBNull = false
                Me.columnPayment_Curr_Code.MaxLength = 50
                Me.columnFailed_Payment_Count.AllowDBNull = false
                Me.columnFailed_Payment_Count.MaxLength = 50
                Me.columnRenew_Count.AllowDBNull = false
                Me.columnRenew_Count.MaxLength = 50
                ' Date columns get only AllowDBNull and no MaxLength, since a length cap applies
                ' only to string columns.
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
                ' Amount must be present; a row without it cannot be added.
                Me.columnRSP_Amt.AllowDBNull = false
                Me.columnDividend_Instruction.AllowDBNull = false
                Me.columnDividend_Instruction.MaxLength = 50
                Me.columnWorkflow_Code.AllowDBNull = false
                Me.columnWorkflow_Code.MaxLength = 50
                Me.columnRSP_Charge_No.AllowDBNull = false
                Me.columnRSP_Charge_No.MaxLength = 50
                Me.columnRSP_Charge_Type.AllowDBNull = false
                Me.columnRSP_Charge_Type.MaxLength = 50
                ' Percentage and amount charges are capped at 50 characters as text; nothing here
                ' checks that they parse as numbers.
                Me.columnRSP_Charge_Percentage.AllowDBNull = false
                Me.columnRSP_Charge_Percentage.MaxLength = 50
                Me.columnRSP_Charge_Amount.AllowDBNull = false
                Me.columnRSP_Charge_Amount.MaxLength = 50
                Me.columnCreated_By.AllowDBNull = false
                Me.columnCreated_By.MaxLength = 50
                ' Created_At and Updated_At both reject null, so even a brand-new row must have an
                ' update time before it can be added.
                Me.columnCreated_At.AllowDBNull = false
                Me.columnCreated_IP.AllowDBNull = false
                Me.columnCreated_IP.MaxLength = 50
                Me.columnUpdated_By.AllowDBNull = false
                Me.columnUpdated_By.MaxLength = 50
                Me.columnUpdated_At.AllowDBNull = false
                Me.columnUpdated_IP.AllowDBNull = false
                ' Last rule set in the schema; after this, every one of the 32 columns has
                ' AllowDBNull false.
                Me.columnUpdated_IP.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTrnRSPRow() As TrnRSPRow
                ' Returns a detached row with this schema that is not yet in Rows. Fill every
                ' column, since none allows null, then pass it to AddTrnRSPRow(row).
                Return CType(Me.NewRow,TrnRSPRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this to build each row, which makes every row in this
                ' table a TrnRSPRow and lets the typed casts elsewhere succeed.
                Return New TrnRSPRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so any arrays of rows it creates
                ' use TrnRSPRow as their element type.
                Return GetType(TrnRSPRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
