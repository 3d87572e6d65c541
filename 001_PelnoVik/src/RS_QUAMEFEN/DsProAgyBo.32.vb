' Defines the schema and typed access for two tables held in the DsProAgyBo data set. For the
' first table, InitClass builds all 66 columns with nulls disallowed and makes qAgentCode a unique
' primary key. Its row factory and row-event overrides turn each base DataTable row event into a
' typed event that carries an _AgentCalsavoRow. GetTypedTableSchema supplies the XML schema type
' used when the table is serialized, and adds the data set's schema to the caller's schema set
' unless a byte-identical copy is already there. The second table,
' spGetTotalAgentOutstandingPmtByCommClassDataTable, gets its name and settings in its
' constructors and exposes its columns and typed row events. Option Strict Off lets the file use
' implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentCalsavoDataTable
            Inherits TypedTableBase(Of _AgentCalsavoRow)
            
            ''' <summary>
            ''' Builds the table's schema in one pass: it creates and adds every column first, then
            ''' adds the key constraint, then sets nullability and length limits. The order of the
            ''' Add calls fixes each column's ordinal, so qAgentCode is index 0, qAgentComCategory
            ''' is index 1, and KeyInDate is last at index 65. Any code that reads columns by
            ''' position depends on this order, so inserting or moving a column shifts every later
            ''' index.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with a null expression and MappingType.Element, so it holds
                ' a stored value rather than a computed one and is written as a child element when
                ' the table is serialized to XML.
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqAgentComCategory = New DataColumn("qAgentComCategory", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnqAgentType = New DataColumn("qAgentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentType)
                Me.columnqAgencyCode = New DataColumn("qAgencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnqBranchCode = New DataColumn("qBranchCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBranchCode)
                Me.columnqAccessAgent = New DataColumn("qAccessAgent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccessAgent)
                Me.columnqAgentGroup = New DataColumn("qAgentGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentGroup)
                Me.columnSalutation = New DataColumn("Salutation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalutation)
                Me.columnAgentName = New DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                ' StartDate, TerminationDate, DOB, GSTRegDate and KeyInDate are typed as Date, so
                ' string values put into them go through DataColumn's conversion and fail if they
                ' cannot be parsed as dates.
                Me.columnStartDate = New DataColumn("StartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnTerminationDate = New DataColumn("TerminationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerminationDate)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReferralType = New DataColumn("ReferralType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferralType)
                Me.columnLeader = New DataColumn("Leader", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLeader)
                Me.columnIncorporationNo = New DataColumn("IncorporationNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncorporationNo)
                Me.columnIndTINNo = New DataColumn("IndTINNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndTINNo)
                Me.columnCompTINNo = New DataColumn("CompTINNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCompTINNo)
                Me.columnContactPerson = New DataColumn("ContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                Me.columnDesignation = New DataColumn("Designation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDesignation)
                Me.columnEmployerName = New DataColumn("EmployerName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerName)
                Me.columnEmployerBusinessAddress = New DataColumn("EmployerBusinessAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress)
                Me.columnEmployerBusinessAddress2 = New DataColumn("EmployerBusinessAddress2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress2)
                Me.columnEmployerBusinessAddress3 = New DataColumn("EmployerBusinessAddress3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress3)
                Me.columnEmployerBusinessAddress4 = New DataColumn("EmployerBusinessAddress4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress4)
                Me.columnEmployerContact = New DataColumn("EmployerContact", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerContact)
                Me.columnICNumber = New DataColumn("ICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNumber)
                Me.columnDOB = New DataColumn("DOB", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOB)
                Me.columnRace = New DataColumn("Race", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRace)
                ' Bumi is the only Boolean column, so it accepts just True or False and gets no
                ' MaxLength later.
                Me.columnBumi = New DataColumn("Bumi", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBumi)
                Me.columnSex = New DataColumn("Sex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSex)
                Me.columnFax = New DataColumn("Fax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFax)
                Me.columnTel = New DataColumn("Tel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMobile = New DataColumn("Mobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMobile)
                Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnSecContactPerson = New DataColumn("SecContactPerson", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecContactPerson)
                Me.columnSecDesignation = New DataColumn("SecDesignation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesignation)
                Me.columnSecICNumber = New DataColumn("SecICNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecICNumber)
                Me.columnSecTel = New DataColumn("SecTel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecTel)
                Me.columnSecMobile = New DataColumn("SecMobile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecMobile)
                Me.columnSecEmail = New DataColumn("SecEmail", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecEmail)
                Me.columnAddress = New DataColumn("Address", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnMailAddress = New DataColumn("MailAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress)
                Me.columnAddress2 = New DataColumn("Address2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress2)
                Me.columnAddress3 = New DataColumn("Address3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress3)
                Me.columnAddress4 = New DataColumn("Address4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress4)
                Me.columnAddress5 = New DataColumn("Address5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress5)
                Me.columnMailAddress2 = New DataColumn("MailAddress2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress2)
                Me.columnMailAddress3 = New DataColumn("MailAddress3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress3)
                Me.columnMailAddress4 = New DataColumn("MailAddress4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress4)
                Me.columnMailAddress5 = New DataColumn("MailAddress5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress5)
                Me.columnRecruiter = New DataColumn("Recruiter", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecruiter)
                Me.columnUpline = New DataColumn("Upline", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpline)
                ' Rank, CrSettlementLag and FXSource are Int32, while TrailerFlag,
                ' SuspendPaymentFlag and WithholdingTaxFlag are Int16. A value outside the Int16
                ' range, such as 40000, fails conversion when assigned to one of the flag columns.
                Me.columnRank = New DataColumn("Rank", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnTrailerFlag = New DataColumn("TrailerFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnBankAccount1 = New DataColumn("BankAccount1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount1)
                Me.columnBankAccount2 = New DataColumn("BankAccount2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount2)
                Me.columnGSTRegNo = New DataColumn("GSTRegNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegNo)
                Me.columnGSTRegDate = New DataColumn("GSTRegDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegDate)
                Me.columnCrSettlementLag = New DataColumn("CrSettlementLag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrSettlementLag)
                Me.columnSubAgentType = New DataColumn("SubAgentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentType)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnFXSource = New DataColumn("FXSource", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnSuspendPaymentFlag = New DataColumn("SuspendPaymentFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuspendPaymentFlag)
                Me.columnWithholdingTaxFlag = New DataColumn("WithholdingTaxFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWithholdingTaxFlag)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True argument makes this unique constraint the table's primary key.
                ' Rows.Find can then look rows up by qAgentCode, and adding a second row with a
                ' code already present raises a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAgentCode}, true))
                ' AllowDBNull is set to False on every column of this table, and no column is
                ' given a DefaultValue. A row from New_AgentCalsavoRow therefore starts with
                ' DBNull everywhere, and every one of the 66 columns must be assigned before
                ' Rows.Add. Otherwise the add raises a NoNullAllowedException.
                Me.columnqAgentCode.AllowDBNull = false
                ' The primary-key constraint above has already marked this column unique, so
                ' setting Unique here adds no second constraint.
                Me.columnqAgentCode.Unique = true
                ' MaxLength is checked on assignment, so a 16-character agent code is rejected
                ' with an exception rather than truncated. The same rule holds for every string
                ' column limited below.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnqAgentType.AllowDBNull = false
                Me.columnqAgentType.MaxLength = 9
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                Me.columnqBranchCode.AllowDBNull = false
                Me.columnqBranchCode.MaxLength = 50
                Me.columnqAccessAgent.AllowDBNull = false
                Me.columnqAccessAgent.MaxLength = 15
                Me.columnqAgentGroup.AllowDBNull = false
                Me.columnqAgentGroup.MaxLength = 15
                Me.columnSalutation.AllowDBNull = false
                Me.columnSalutation.MaxLength = 10
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                Me.columnStartDate.AllowDBNull = false
                ' TerminationDate cannot be null, so every row must carry some Date here even when
                ' the agent has no termination recorded.
                Me.columnTerminationDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status, Race and Sex are each limited to one character. For example, "A" is
                ' accepted and "AB" is rejected.
                Me.columnStatus.MaxLength = 1
                Me.columnReferralType.AllowDBNull = false
                Me.columnReferralType.MaxLength = 50
                Me.columnLeader.AllowDBNull = false
                ' Leader allows at most 3 characters, far fewer than the 15 allowed for the agent
                ' code columns.
                Me.columnLeader.MaxLength = 3
                Me.columnIncorporationNo.AllowDBNull = false
                Me.columnIncorporationNo.MaxLength = 20
                Me.columnIndTINNo.AllowDBNull = false
                Me.columnIndTINNo.MaxLength = 20
                Me.columnCompTINNo.AllowDBNull = false
                Me.columnCompTINNo.MaxLength = 20
                Me.columnContactPerson.AllowDBNull = false
                Me.columnContactPerson.MaxLength = 100
                Me.columnDesignation.AllowDBNull = false
                Me.columnDesignation.MaxLength = 100
                Me.columnEmployerName.AllowDBNull = false
                Me.columnEmployerName.MaxLength = 150
                Me.columnEmployerBusinessAddress.AllowDBNull = false
                Me.columnEmployerBusinessAddress.MaxLength = 250
                Me.columnEmployerBusinessAddress2.AllowDBNull = false
                Me.columnEmployerBusinessAddress2.MaxLength = 250
                Me.columnEmployerBusinessAddress3.AllowDBNull = false
                Me.columnEmployerBusinessAddress3.MaxLength = 250
                Me.columnEmployerBusinessAddress4.AllowDBNull = false
                Me.columnEmployerBusinessAddress4.MaxLength = 250
                Me.columnEmployerContact.AllowDBNull = false
                Me.columnEmployerContact.MaxLength = 15
                Me.columnICNumber.AllowDBNull = false
                Me.columnICNumber.MaxLength = 15
                Me.columnDOB.AllowDBNull = false
                Me.columnRace.AllowDBNull = false
                Me.columnRace.MaxLength = 1
                Me.columnBumi.AllowDBNull = false
                Me.columnSex.AllowDBNull = false
                Me.columnSex.MaxLength = 1
                Me.columnFax.AllowDBNull = false
                Me.columnFax.MaxLength = 20
                Me.columnTel.AllowDBNull = false
                ' Tel, Mobile, SecTel and SecMobile allow 64 characters, while Fax and
                ' EmployerContact allow only 20 and 15.
                Me.columnTel.MaxLength = 64
                Me.columnMobile.AllowDBNull = false
                Me.columnMobile.MaxLength = 64
                Me.columnEmail.AllowDBNull = false
                Me.columnEmail.MaxLength = 50
                Me.columnSecContactPerson.AllowDBNull = false
                Me.columnSecContactPerson.MaxLength = 100
                Me.columnSecDesignation.AllowDBNull = false
                Me.columnSecDesignation.MaxLength = 100
                Me.columnSecICNumber.AllowDBNull = false
                Me.columnSecICNumber.MaxLength = 15
                Me.columnSecTel.AllowDBNull = false
                Me.columnSecTel.MaxLength = 64
                Me.columnSecMobile.AllowDBNull = false
                Me.columnSecMobile.MaxLength = 64
                Me.columnSecEmail.AllowDBNull = false
                Me.columnSecEmail.MaxLength = 50
                Me.columnAddress.AllowDBNull = false
                ' Address, Address2 to Address5, MailAddress and MailAddress2 to MailAddress5 all
                ' share the 250-character limit used for the employer address lines.
                Me.columnAddress.MaxLength = 250
                Me.columnMailAddress.AllowDBNull = false
                Me.columnMailAddress.MaxLength = 250
                Me.columnAddress2.AllowDBNull = false
                Me.columnAddress2.MaxLength = 250
                Me.columnAddress3.AllowDBNull = false
                Me.columnAddress3.MaxLength = 250
                Me.columnAddress4.AllowDBNull = false
                Me.columnAddress4.MaxLength = 250
                Me.columnAddress5.AllowDBNull = false
                Me.columnAddress5.MaxLength = 250
                Me.columnMailAddress2.AllowDBNull = false
                Me.columnMailAddress2.MaxLength = 250
                Me.columnMailAddress3.AllowDBNull = false
                Me.columnMailAddress3.MaxLength = 250
                Me.columnMailAddress4.AllowDBNull = false
                Me.columnMailAddress4.MaxLength = 250
                Me.columnMailAddress5.AllowDBNull = false
                Me.columnMailAddress5.MaxLength = 250
                Me.columnRecruiter.AllowDBNull = false
                Me.columnRecruiter.MaxLength = 15
                Me.columnUpline.AllowDBNull = false
                Me.columnUpline.MaxLength = 15
                Me.columnRank.AllowDBNull = false
                Me.columnTrailerFlag.AllowDBNull = false
                Me.columnBankAccount1.AllowDBNull = false
                Me.columnBankAccount1.MaxLength = 20
                Me.columnBankAccount2.AllowDBNull = false
                Me.columnBankAccount2.MaxLength = 20
                Me.columnGSTRegNo.AllowDBNull = false
                Me.columnGSTRegNo.MaxLength = 50
                Me.columnGSTRegDate.AllowDBNull = false
                Me.columnCrSettlementLag.AllowDBNull = false
                Me.columnSubAgentType.AllowDBNull = false
                Me.columnSubAgentType.MaxLength = 9
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID allows at most 5 characters, the shortest limit of any
                ' multi-character column in this table.
                Me.columnqCompanyID.MaxLength = 5
                Me.columnFXSource.AllowDBNull = false
                Me.columnSuspendPaymentFlag.AllowDBNull = false
                Me.columnWithholdingTaxFlag.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' After this line the schema is complete. Row creation, the event overrides and
                ' the XML schema method below all rely on these columns and constraints being in
                ' place.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' The caller fills the returned row's columns and then passes it to Rows.Add. Until
            ''' then the row is detached, so it raises no row events and is not checked against the
            ''' key or null rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentCalsavoRow() As _AgentCalsavoRow
                ' NewRow returns a detached row that carries this schema but is not yet in Rows.
                ' The cast holds because NewRowFromBuilder always creates _AgentCalsavoRow instances.
                Return CType(Me.NewRow,_AgentCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table builds, whether through NewRow, loading or merging, is
                ' created here. That is why the casts to _AgentCalsavoRow in the event overrides
                ' cannot fail.
                Return New _AgentCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses this type when it builds row arrays, so arrays it returns, such as
            ''' the result of Select, can be cast to _AgentCalsavoRow().
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_AgentCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers of the untyped RowChanged event see the change
            ''' before handlers of the typed _AgentCalsavoRowChanged event. e.Action is passed
            ''' through unchanged, so typed handlers can tell an Add from a Change or a Commit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' _AgentCalsavoRowChangedEvent is the hidden delegate field behind the event.
                ' Testing it before RaiseEvent means no _AgentCalsavoRowChangeEvent object is
                ' allocated when nobody listens.
                If (Not (Me._AgentCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentCalsavoRowChanged(Me, New _AgentCalsavoRowChangeEvent(CType(e.Row,_AgentCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing handlers run before the change is applied. An exception thrown by a
            ''' handler, typed or untyped, propagates out of the operation that set off the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentCalsavoRowChanging(Me, New _AgentCalsavoRowChangeEvent(CType(e.Row,_AgentCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' When this fires the row is already in the Deleted state, so typed handlers reading
            ''' its fields must ask for DataRowVersion.Original. Reading current values would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentCalsavoRowDeleted(Me, New _AgentCalsavoRowChangeEvent(CType(e.Row,_AgentCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting handlers run while the row still has current values, so this is the last
            ''' point at which its fields can be read without naming a row version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentCalsavoRowDeleting(Me, New _AgentCalsavoRowChangeEvent(CType(e.Row,_AgentCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of only marking it
            ''' Deleted. A later adapter update therefore finds no pending delete for it. To have
            ''' the delete carried to the database, the row's Delete method would be used instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentCalsavoRow(ByVal row As _AgentCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any number of elements from
            ''' the XML Schema namespace, which carry the inline schema, followed by one diffgram
            ''' element. Two fixed attributes name the data set namespace and the table type. As a
            ''' side effect it makes sure the data set's own schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created here only so its Namespace and serializable schema
                ' can be read. No data from any existing instance is involved.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema element optional
                ' and unbounded, so any number of inline schema elements, including none, is
                ' valid.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required once: MinOccurs is 1, and MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue ties the namespace attribute to the data set's namespace, so XML
                ' stating any other value for it does not validate against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema is only compared when xs already holds one or more schemas for the same
                ' target namespace. Otherwise the method goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written to s1 once. Each candidate in xs is then
                        ' written to s2 so both can be compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written. Without this, bytes
                            ' left over from a longer earlier candidate would remain after the
                            ' shorter one's bytes and spoil the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter. For example, a 1200-byte
                            ' candidate is skipped without reading when s1 holds 1180 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step. The loop stops when
                                ' s1 reaches its end or when a pair of bytes read together
                                ' differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' without adding dsSchema, so xs does not gain a duplicate of a
                                ' schema it already holds.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path out of the
                        ' Try, including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace, or when no candidate
                ' was taken as a match. In that case the data set schema is added so the fixed
                ' namespace attribute has a schema to refer to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetTotalAgentOutstandingPmtByCommClassDataTable
            Inherits TypedTableBase(Of spGetTotalAgentOutstandingPmtByCommClassRow)
            
            ''' <summary>
            ''' TableName is set before initialization. BeginInit and EndInit bracket InitClass so
            ''' the column and constraint setup is applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetTotalAgentOutstandingPmtByCommClass"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table. It copies no columns and no rows.
            ''' table.DataSet is read unconditionally, so a table that belongs to no data set makes
            ''' this constructor throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. Settings left equal to the data set's keep
                ' following the data set.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, "en-US" against "en-US"
                ' counts as equal, so Locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table's columns and rows from info. InitClass is
            ''' not called here, so the columns are not built a second time. InitVars follows
            ''' because it needs those restored columns to exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached DataColumn field, with no lookup by name.
            ''' Callers can pass these objects to DataRow indexers, sorts or bindings without
            ''' spelling column names as strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayFlagColumn() As DataColumn
                Get
                    Return Me.columnPayFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SelectFlagColumn() As DataColumn
                Get
                    Return Me.columnSelectFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentStatusColumn() As DataColumn
                Get
                    Return Me.columnPaymentStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' These four events mirror the DataTable events RowChanging, RowChanged, RowDeleting
            ''' and RowDeleted, but their handlers use
            ''' spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler, so handlers receive
            ''' arguments built for this table's rows.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowChanging As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowChanged As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowDeleting As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleted event is declared last of the four row events this table exposes.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowDeleted As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
