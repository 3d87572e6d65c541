' Defines part of the typed agent table nested in the DsProAgyBo dataset, with typed ways to add
' rows, find a row by its agent code and copy the table's schema. A row enters the table in one of
' two ways: already filled, through the one-argument Add_AgentCalsavoRow, or built from 66
' separate values that are placed by position into a new row's ItemArray and then added to Rows.
' The table's column fields are bound by name in InitVars. They must be bound again on every new
' table instance that receives columns, which is why Clone calls InitVars after the base copy.
' FindByqAgentCode depends on the table having a primary key of exactly one column.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCalsavoRow)
            
            ''' <summary>
            ''' Adds a row the caller has already filled, normally one made by this table's NewRow
            ''' so its columns match. Rows.Add raises an exception if the row already belongs to a
            ''' table, and a duplicate primary key or other constraint violation is also rejected
            ''' there, so the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCalsavoRow(ByVal row As _AgentCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' StartDate, TerminationDate, DOB, GSTRegDate, KeyInDate, Bumi, Rank, TrailerFlag,
            ''' CrSettlementLag, FXSource and the two Short flags are value types, so this overload
            ''' can never leave those columns as DBNull. In Visual Basic, passing Nothing for a Date
            ''' gives 1 January of year 1, which is stored as a real date. To keep such a column
            ''' null, create the row with NewRow, set only the needed fields, and pass it to the
            ''' other Add_AgentCalsavoRow overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentCalsavoRow( _
                        ByVal qAgentCode As String,  _
                        ByVal qAgentComCategory As String,  _
                        ByVal qAgentType As String,  _
                        ByVal qAgencyCode As String,  _
                        ByVal qBranchCode As String,  _
                        ByVal qAccessAgent As String,  _
                        ByVal qAgentGroup As String,  _
                        ByVal Salutation As String,  _
                        ByVal AgentName As String,  _
                        ByVal StartDate As Date,  _
                        ByVal TerminationDate As Date,  _
                        ByVal Status As String,  _
                        ByVal ReferralType As String,  _
                        ByVal Leader As String,  _
                        ByVal IncorporationNo As String,  _
                        ByVal IndTINNo As String,  _
                        ByVal CompTINNo As String,  _
                        ByVal ContactPerson As String,  _
                        ByVal Designation As String,  _
                        ByVal EmployerName As String,  _
                        ByVal EmployerBusinessAddress As String,  _
                        ByVal EmployerBusinessAddress2 As String,  _
                        ByVal EmployerBusinessAddress3 As String,  _
                        ByVal EmployerBusinessAddress4 As String,  _
                        ByVal EmployerContact As String,  _
                        ByVal ICNumber As String,  _
                        ByVal DOB As Date,  _
                        ByVal Race As String,  _
                        ByVal Bumi As Boolean,  _
                        ByVal Sex As String,  _
                        ByVal Fax As String,  _
                        ByVal Tel As String,  _
                        ByVal Mobile As String,  _
                        ByVal Email As String,  _
                        ByVal SecContactPerson As String,  _
                        ByVal SecDesignation As String,  _
                        ByVal SecICNumber As String,  _
                        ByVal SecTel As String,  _
                        ByVal SecMobile As String,  _
                        ByVal SecEmail As String,  _
                        ByVal Address As String,  _
                        ByVal MailAddress As String,  _
                        ByVal Address2 As String,  _
                        ByVal Address3 As String,  _
                        ByVal Address4 As String,  _
                        ByVal Address5 As String,  _
                        ByVal MailAddress2 As String,  _
                        ByVal MailAddress3 As String,  _
                        ByVal MailAddress4 As String,  _
                        ByVal MailAddress5 As String,  _
                        ByVal Recruiter As String,  _
                        ByVal Upline As String,  _
                        ByVal Rank As Integer,  _
                        ByVal TrailerFlag As Short,  _
                        ByVal BankAccount1 As String,  _
                        ByVal BankAccount2 As String,  _
                        ByVal GSTRegNo As String,  _
                        ByVal GSTRegDate As Date,  _
                        ByVal CrSettlementLag As Integer,  _
                        ByVal SubAgentType As String,  _
                        ByVal qCompanyID As String,  _
                        ByVal FXSource As Integer,  _
                        ByVal SuspendPaymentFlag As Short,  _
                        ByVal WithholdingTaxFlag As Short,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As _AgentCalsavoRow
                ' NewRow gives a detached row carrying this table's columns and their defaults.
                ' The cast assumes the table creates _AgentCalsavoRow instances; if it did not,
                ' CType would throw InvalidCastException.
                Dim row0 As _AgentCalsavoRow = CType(Me.NewRow,_AgentCalsavoRow)
                ' The array is matched to columns by position, not by name, so its order must
                ' follow the table's column order exactly. Value 1 (qAgentCode) goes to the first
                ' column, value 10 (StartDate) to the tenth, and so on through KeyInDate at 66.
                ' Adding, removing or reordering a column without changing this list moves every
                ' later value into the wrong column or makes its type conversion fail.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, qAgentComCategory, qAgentType, qAgencyCode, qBranchCode, qAccessAgent, qAgentGroup, Salutation, AgentName, StartDate, TerminationDate, Status, ReferralType, Leader, IncorporationNo, IndTINNo, CompTINNo, ContactPerson, Designation, EmployerName, EmployerBusinessAddress, EmployerBusinessAddress2, EmployerBusinessAddress3, EmployerBusinessAddress4, EmployerContact, ICNumber, DOB, Race, Bumi, Sex, Fax, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecTel, SecMobile, SecEmail, Address, MailAddress, Address2, Address3, Address4, Address5, MailAddress2, MailAddress3, MailAddress4, MailAddress5, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, CrSettlementLag, SubAgentType, qCompanyID, FXSource, SuspendPaymentFlag, WithholdingTaxFlag, KeyInBy, KeyInDate}
                ' Setting ItemArray converts each value to its column's type. A value that cannot
                ' be converted raises an exception, and then the row is never added to the table.
                ' An array longer than the column count is rejected with an ArgumentException.
                row0.ItemArray = columnValuesArray
                ' The primary key and the table's other constraints are checked at this step, so a
                ' second row repeating an existing key value fails here, not at the ItemArray
                ' assignment.
                Me.Rows.Add(row0)
                ' The returned row is already attached with the Added state, so later edits made
                ' through it stay part of the same pending insert until AcceptChanges is called.
                Return row0
            End Function
            
            ''' <summary>
            ''' Rows.Find matches the given values against the table's primary key. Passing a
            ''' one-element array means the key must have exactly one column, otherwise Find throws;
            ''' it also throws when no primary key is set. A code that matches no row gives Nothing,
            ''' so callers must test the result before using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCode(ByVal qAgentCode As String) As _AgentCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qAgentCode}),_AgentCalsavoRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone creates the new table through CreateInstance and copies the columns and
            ''' constraints but no rows. InitVars then binds the clone's column fields to the
            ''' clone's own columns; without that call those fields would not point at its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _AgentCalsavoDataTable = CType(MyBase.Clone,_AgentCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a new empty table of the same kind, as in Clone.
            ''' Returning the derived type is what lets the CType in Clone succeed instead of
            ''' throwing InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the table's collection and stores it in a field. The
            ''' collection returns Nothing for a name it does not hold, so a misspelt name leaves
            ''' its field Nothing without raising any error here. InitVars must run after the
            ''' columns exist, and again on every new instance that receives copied columns, as
            ''' Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each name string here must match the column name exactly, as well as the field
                ' it fills. Changing the schema needs the field, this lookup and both
                ' Add_AgentCalsavoRow overloads updated together.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                ' Each lookup is independent of the others, so the order of these lines has no
                ' effect; only the positional array in the values overload of Add_AgentCalsavoRow
                ' depends on order.
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnqAgentType = MyBase.Columns("qAgentType")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnqBranchCode = MyBase.Columns("qBranchCode")
                Me.columnqAccessAgent = MyBase.Columns("qAccessAgent")
                Me.columnqAgentGroup = MyBase.Columns("qAgentGroup")
                Me.columnSalutation = MyBase.Columns("Salutation")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnTerminationDate = MyBase.Columns("TerminationDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnReferralType = MyBase.Columns("ReferralType")
                Me.columnLeader = MyBase.Columns("Leader")
                Me.columnIncorporationNo = MyBase.Columns("IncorporationNo")
                Me.columnIndTINNo = MyBase.Columns("IndTINNo")
                Me.columnCompTINNo = MyBase.Columns("CompTINNo")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnDesignation = MyBase.Columns("Designation")
                Me.columnEmployerName = MyBase.Columns("EmployerName")
                Me.columnEmployerBusinessAddress = MyBase.Columns("EmployerBusinessAddress")
                Me.columnEmployerBusinessAddress2 = MyBase.Columns("EmployerBusinessAddress2")
                Me.columnEmployerBusinessAddress3 = MyBase.Columns("EmployerBusinessAddress3")
                Me.columnEmployerBusinessAddress4 = MyBase.Columns("EmployerBusinessAddress4")
                Me.columnEmployerContact = MyBase.Columns("EmployerContact")
                Me.columnICNumber = MyBase.Columns("ICNumber")
                Me.columnDOB = MyBase.Columns("DOB")
                Me.columnRace = MyBase.Columns("Race")
                Me.columnBumi = MyBase.Columns("Bumi")
                Me.columnSex = MyBase.Columns("Sex")
                Me.columnFax = MyBase.Columns("Fax")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnMobile = MyBase.Columns("Mobile")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnSecContactPerson = MyBase.Columns("SecContactPerson")
                Me.columnSecDesignation = MyBase.Columns("SecDesignation")
                Me.columnSecICNumber = MyBase.Columns("SecICNumber")
                Me.columnSecTel = MyBase.Columns("SecTel")
                Me.columnSecMobile = MyBase.Columns("SecMobile")
                Me.columnSecEmail = MyBase.Columns("SecEmail")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnMailAddress = MyBase.Columns("MailAddress")
                Me.columnAddress2 = MyBase.Columns("Address2")
                Me.columnAddress3 = MyBase.Columns("Address3")
                Me.columnAddress4 = MyBase.Columns("Address4")
                Me.columnAddress5 = MyBase.Columns("Address5")
                Me.columnMailAddress2 = MyBase.Columns("MailAddress2")
                Me.columnMailAddress3 = MyBase.Columns("MailAddress3")
                Me.columnMailAddress4 = MyBase.Columns("MailAddress4")
                Me.columnMailAddress5 = MyBase.Columns("MailAddress5")
                Me.columnRecruiter = MyBase.Columns("Recruiter")
                Me.columnUpline = MyBase.Columns("Upline")
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
                Me.columnBankAccount1 = MyBase.Columns("BankAccount1")
                Me.columnBankAccount2 = MyBase.Columns("BankAccount2")
                Me.columnGSTRegNo = MyBase.Columns("GSTRegNo")
                Me.columnGSTRegDate = MyBase.Columns("GSTRegDate")
                Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
                Me.columnSubAgentType = MyBase.Columns("SubAgentType")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFXSource = MyBase.Columns("FXSource")
                Me.columnSuspendPaymentFlag = MyBase.Columns("SuspendPaymentFlag")
                Me.columnWithholdingTaxFlag = MyBase.Columns("WithholdingTaxFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' KeyInDate is the last field bound. A column added to the table needs its own
                ' field and a matching line here, otherwise no field in this class refers to it.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
