' Holds agent records as a strongly typed DataTable nested inside the DsProAgyBo DataSet, where
' each row is an _AgentCalsavoRow. Callers add rows in one of two ways: they pass a row already
' made with NewRow, or they pass all 66 column values, which are copied by position into a new
' row's ItemArray. FindByqAgentCode looks up a row by its single key value through the rows
' collection. Clone and CreateInstance together produce a copy of this same type, and InitVars
' then rebinds the cached column fields. Those fields must be refreshed by InitVars whenever the
' table's column set is replaced.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class _AgentCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _AgentCalsavoRow)
            
            ''' <summary>
            ''' Four row events share one handler type and are declared here for subscribers. They
            ''' cover the change and delete phases of a row, one event before and one after each
            ''' phase.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCalsavoRowChanging As _AgentCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCalsavoRowChanged As _AgentCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCalsavoRowDeleting As _AgentCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCalsavoRowDeleted As _AgentCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already created, normally with this table's NewRow.
            ''' DataRowCollection.Add throws ArgumentException if the row already belongs to this or
            ''' another table. If a primary key is set and the key value already exists, it throws
            ''' ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCalsavoRow(ByVal row As _AgentCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can keep
            ''' working with it. The date parameters are value types, so a missing date cannot be
            ''' passed as DBNull here. Passing Nothing for a date stores Date.MinValue instead, and
            ''' Bumi, Rank and the Short flags likewise fall back to False or zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow gives a detached row that carries this table's schema and column
                ' defaults. Nothing is in the table yet, so a failure in the next steps leaves the
                ' table unchanged. The CType relies on this table creating _AgentCalsavoRow
                ' instances for its rows.
                Dim _AgentCalsavoRowBuilder As _AgentCalsavoRow = CType(Me.NewRow,_AgentCalsavoRow)
                ' The array holds 66 values whose positions must match the table's column order
                ' exactly. For example, Address sits at index 40 and MailAddress at index 41,
                ' ahead of Address2 at index 42. Swapping two string parameters would silently
                ' store each value in the other's column, because no type check can tell them
                ' apart.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, qAgentComCategory, qAgentType, qAgencyCode, qBranchCode, qAccessAgent, qAgentGroup, Salutation, AgentName, StartDate, TerminationDate, Status, ReferralType, Leader, IncorporationNo, IndTINNo, CompTINNo, ContactPerson, Designation, EmployerName, EmployerBusinessAddress, EmployerBusinessAddress2, EmployerBusinessAddress3, EmployerBusinessAddress4, EmployerContact, ICNumber, DOB, Race, Bumi, Sex, Fax, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecTel, SecMobile, SecEmail, Address, MailAddress, Address2, Address3, Address4, Address5, MailAddress2, MailAddress3, MailAddress4, MailAddress5, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, CrSettlementLag, SubAgentType, qCompanyID, FXSource, SuspendPaymentFlag, WithholdingTaxFlag, KeyInBy, KeyInDate}
                ' Assigning ItemArray sets every column by index in one step. An array longer than
                ' the column count throws ArgumentException. A value that cannot be converted to
                ' its column's type also throws, and the row is not added.
                _AgentCalsavoRowBuilder.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so key and constraint checks see
                ' the final values. A duplicate key throws here, leaving the row detached and the
                ' table unchanged.
                Me.Rows.Add(_AgentCalsavoRowBuilder)
                Return _AgentCalsavoRowBuilder
            End Function
            
            ''' <summary>
            ''' Find takes the key values as an object array in primary key order, which here is
            ''' just qAgentCode. It returns Nothing when no row matches, so callers must check the
            ''' result before using it. It throws MissingPrimaryKeyException if the table has no
            ''' primary key defined.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCode(ByVal qAgentCode As String) As _AgentCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qAgentCode}),_AgentCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Returns a table with the same schema and no rows. The result is typed as DataTable
            ''' to match the base signature, but it can be cast back to _AgentCalsavoDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone obtains the new table through CreateInstance and then copies the
                ' columns and constraints onto it. That is why this cast to the typed table holds.
                Dim cln As _AgentCalsavoDataTable = CType(MyBase.Clone,_AgentCalsavoDataTable)
                ' InitVars points the clone's column fields at the clone's own columns. Without
                ' this step, the typed accessors on the copy would have no valid column references
                ' to read from.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh empty table, for example during
            ''' Clone. Returning this type rather than a plain DataTable keeps those copies typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New _AgentCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Caches a reference to each column in its field so that row accessors avoid a lookup
            ''' by name on every read. It is called again after cloning so that every copy refers to
            ''' its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. The DataColumnCollection indexer returns
                ' Nothing for an unknown name, so a renamed column leaves its field Nothing, and
                ' the problem only shows when that field is used.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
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
                ' These names must match the table's column names character for character. The
                ' string lookup is the only link between each field and its column, and a mismatch
                ' raises no error at this point.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' KeyInDate is the last column and must stay in step with the last entry of the
                ' value list in Add_AgentCalsavoRow.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
