' Two strongly typed ADO.NET tables nested in the dsCALSAVOCommon DataSet. The first holds one row
' per RSP_No: InitClass builds its 32 columns and a primary key on RSP_No, InitVars rebinds the
' column fields by name after cloning, and the row-event overrides re-raise each base event as a
' typed event. GetTypedTableSchema describes the table for XML serialization and adds the DataSet
' schema to a schema set only if no identical copy is already there. The second table keeps column
' fields for stock code, holiday date and key-in details. Its constructors fill those fields
' either by building the columns or, after deserialization, by looking them up.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits DataSet
        
        Partial Public Class spGetRSPDataDataTable
            Inherits TypedTableBase(Of spGetRSPDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, while the row is still in the
            ''' table and its values can still be read.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetRSPDataRowDeleting As spGetRSPDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, once the row has been deleted.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetRSPDataRowDeleted As spGetRSPDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally one taken from NewspGetRSPDataRow and
            ''' filled in. The base Add runs the table's constraints, so a row with no RSP_No or
            ''' with an RSP_No already in the table is rejected and not added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetRSPDataRow(ByVal row As spGetRSPDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from a value for every column. Callers must pass
            ''' each argument in this exact order, because the values are assigned by position and
            ''' not by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a spGetRSPDataRow because NewRowFromBuilder is overridden, so
                ' this cast holds. The new row is detached until the Add below.
                Dim rowspGetRSPDataRow As spGetRSPDataRow = CType(Me.NewRow,spGetRSPDataRow)
                ' The array order must match the order in which InitClass adds the columns. For
                ' example, RSP_Amt is the twentieth value and the twentieth column, so swapping
                ' two arguments of the same type would quietly store each value in the other's
                ' column.
                Dim columnValuesArray() As Object = New Object() {RSP_No, RSP_Type, Client_Code, Branch, BFECode, BFESubCode, Fund_ID, Fund_Curr_Code, Payment_Curr_Code, Failed_Payment_Count, Renew_Count, Date_Renewed, Date_Started, Client_Bank_No, Payment_Mode_Code, RSP_Status, RSP_Detail_No, RSP_Frequency_Type, RSP_Frequency, RSP_Amt, Dividend_Instruction, Workflow_Code, RSP_Charge_No, RSP_Charge_Type, RSP_Charge_Percentage, RSP_Charge_Amount, Created_By, Created_At, Created_IP, Updated_By, Updated_At, Updated_IP}
                ' ItemArray converts and checks each value against its column before anything is
                ' added. A string longer than its column's MaxLength, such as a 21-character
                ' RSP_No, is rejected here.
                rowspGetRSPDataRow.ItemArray = columnValuesArray
                ' Adding enforces the RSP_No primary key, so a duplicate RSP_No fails here and the
                ' caller never gets a row back.
                Me.Rows.Add(rowspGetRSPDataRow)
                Return rowspGetRSPDataRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByRSP_No(ByVal RSP_No As String) As spGetRSPDataRow
                ' Rows.Find searches on the primary key that InitClass declares on RSP_No, passed
                ' as a one-element key array. It returns Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {RSP_No}),spGetRSPDataRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema through CreateInstance but does not fill this
                ' class's column fields, so InitVars must run before the clone's typed members are
                ' used.
                Dim cln As spGetRSPDataDataTable = CType(MyBase.Clone,spGetRSPDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs an empty table of the same type, for
                ' example from Clone. This keeps the result a spGetRSPDataDataTable and not a
                ' plain DataTable.
                Return New spGetRSPDataDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so these names must stay in step with InitClass.
                ' A name that matches no column leaves its field as Nothing.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added in turn. This order fixes the positions used by
                ' ItemArray in AddspGetRSPDataRow.
                Me.columnRSP_No = New DataColumn("RSP_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_No)
                Me.columnRSP_Type = New DataColumn("RSP_Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Type)
                Me.columnClient_Code = New DataColumn("Client_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClient_Code)
                Me.columnBranch = New DataColumn("Branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBranch)
                Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnBFESubCode = New DataColumn("BFESubCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFESubCode)
                Me.columnFund_ID = New DataColumn("Fund_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFund_ID)
                Me.columnFund_Curr_Code = New DataColumn("Fund_Curr_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFund_Curr_Code)
                Me.columnPayment_Curr_Code = New DataColumn("Payment_Curr_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayment_Curr_Code)
                Me.columnFailed_Payment_Count = New DataColumn("Failed_Payment_Count", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFailed_Payment_Count)
                Me.columnRenew_Count = New DataColumn("Renew_Count", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRenew_Count)
                Me.columnDate_Renewed = New DataColumn("Date_Renewed", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDate_Renewed)
                Me.columnDate_Started = New DataColumn("Date_Started", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDate_Started)
                Me.columnClient_Bank_No = New DataColumn("Client_Bank_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClient_Bank_No)
                Me.columnPayment_Mode_Code = New DataColumn("Payment_Mode_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayment_Mode_Code)
                Me.columnRSP_Status = New DataColumn("RSP_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Status)
                Me.columnRSP_Detail_No = New DataColumn("RSP_Detail_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Detail_No)
                Me.columnRSP_Frequency_Type = New DataColumn("RSP_Frequency_Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Frequency_Type)
                Me.columnRSP_Frequency = New DataColumn("RSP_Frequency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Frequency)
                Me.columnRSP_Amt = New DataColumn("RSP_Amt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Amt)
                Me.columnDividend_Instruction = New DataColumn("Dividend_Instruction", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividend_Instruction)
                Me.columnWorkflow_Code = New DataColumn("Workflow_Code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWorkflow_Code)
                Me.columnRSP_Charge_No = New DataColumn("RSP_Charge_No", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Charge_No)
                Me.columnRSP_Charge_Type = New DataColumn("RSP_Charge_Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Charge_Type)
                Me.columnRSP_Charge_Percentage = New DataColumn("RSP_Charge_Percentage", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Charge_Percentage)
                Me.columnRSP_Charge_Amount = New DataColumn("RSP_Charge_Amount", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRSP_Charge_Amount)
                Me.columnCreated_By = New DataColumn("Created_By", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_By)
                Me.columnCreated_At = New DataColumn("Created_At", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_At)
                Me.columnCreated_IP = New DataColumn("Created_IP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_IP)
                Me.columnUpdated_By = New DataColumn("Updated_By", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdated_By)
                Me.columnUpdated_At = New DataColumn("Updated_At", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdated_At)
                Me.columnUpdated_IP = New DataColumn("Updated_IP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpdated_IP)
                ' The last argument marks this unique constraint as the primary key, which is what
                ' lets FindByRSP_No call Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRSP_No}, true))
                ' RSP_No is required, and a key value may be at most 20 characters long.
                Me.columnRSP_No.AllowDBNull = false
                Me.columnRSP_No.Unique = true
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
                ' A MaxLength of Integer.MaxValue puts no practical length limit on Fund_ID,
                ' unlike the 50-character limit on most of the other text columns.
                Me.columnFund_ID.MaxLength = 2147483647
                Me.columnFund_Curr_Code.AllowDBNull = false
                Me.columnFund_Curr_Code.MaxLength = 50
                Me.columnPayment_Curr_Code.AllowDBNull = false
                Me.columnPayment_Curr_Code.MaxLength = 50
                Me.columnFailed_Payment_Count.AllowDBNull = false
                Me.columnFailed_Payment_Count.MaxLength = 50
                Me.columnRenew_Count.AllowDBNull = false
                Me.columnRenew_Count.MaxLength = 50
                ' The Date and Decimal columns get no MaxLength, since that setting applies only
                ' to string columns. Like every column here, they still refuse DBNull.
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
                ' RSP_Amt is the only Decimal column. The charge percentage and charge amount are
                ' kept as strings, so their values are not range-checked.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetRSPDataRow() As spGetRSPDataRow
                ' Returns a detached row that carries the column defaults. It is not part of Rows
                ' until it is passed to AddspGetRSPDataRow.
                Return CType(Me.NewRow,spGetRSPDataRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which makes every row this table creates, including
                ' rows made by Clone and by loading data, a spGetRSPDataRow.
                Return New spGetRSPDataRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type this table holds.
                Return GetType(spGetRSPDataRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handling runs first, so listeners on the untyped RowChanged event hear
                ' of the change before the typed event. The typed event is raised only when at
                ' least one handler is attached, which avoids building event arguments that no one
                ' would read.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetRSPDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetRSPDataRowChanged(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for the typed changing event. It fires before the change is
                ' committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetRSPDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetRSPDataRowChanging(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for deletions, after the row has been deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetRSPDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetRSPDataRowDeleted(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for deletions, before the row is deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetRSPDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetRSPDataRowDeleting(Me, New spGetRSPDataRowChangeEvent(CType(e.Row,spGetRSPDataRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetRSPDataRow(ByVal row As spGetRSPDataRow)
                ' Rows.Remove takes the row out of the table at once, instead of marking it
                ' Deleted the way DataRow.Delete does, so no pending delete is left behind to
                ' track.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type for this table: a sequence with a wildcard for the
                ' XML Schema namespace and one for the diffgram namespace, plus fixed attributes
                ' naming the table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema part may appear any number of times, from none upward. The diffgram
                ' part that follows is required once, since MaxOccurs keeps its default of one.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' These fixed attributes let a consumer of the schema map the XML back to this
                ' DataSet namespace and to this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetRSPDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The stream comparison runs only when the set already holds a schema for the
                ' DataSet's target namespace. Otherwise the schema is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema for
                        ' the namespace is then written into s2, which is emptied with
                        ' SetLength(0) so that one buffer is reused.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte comparison for any candidate
                            ' that cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams one byte at a time and stops at the end of s1
                                ' or at the first byte that differs. The loop body is empty
                                ' because the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaches its end only if every byte matched. For example, with
                                ' two 100-byte schemas that first differ at byte 40, the loop
                                ' stops with Position at 40, not 100, so the next candidate is
                                ' tried. An exact match returns without adding a second copy to
                                ' the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every way out of the Try,
                        ' including the early Return on a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, or the namespace was absent, so the DataSet
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSecurityHolidayCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSecurityHolidayCalsavoRow)
            
            ''' <summary>
            ''' This field and the three after it back the column properties. The public constructor
            ''' fills them through InitClass, and the deserialization constructor fills them through
            ''' InitVars.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnHolidayDate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the columns are created
                ' under the final name.
                Me.TableName = "aaDORDAVIOSecurityHolidayCalsavo"
                ' BeginInit and EndInit bracket the column setup, so initialization of the table
                ' is deferred until all of its columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they are equal, the new table keeps whatever
                ' it inherits.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct objects that both report
                ' "en-US" count as the same and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet's own
                ' settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New( _
                        ByVal info As SerializationInfo,  _
                        ByVal context As StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then points the column fields at those columns, which InitClass would otherwise
                ' have created.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' This column property, and the three after it, return the stored field. The
                    ' value is Nothing until the constructor has filled the field.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDateColumn() As DataColumn
                Get
                    Return Me.columnHolidayDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this count can exceed the number of live rows. Browsable(false) hides the
                    ' property from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
