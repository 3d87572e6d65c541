' Defines part of a typed ADO.NET table nested in the DsProAgyBo dataset, where each row describes
' one agent keyed by qAgentCode and holds 35 typed columns of contact, hierarchy, banking and tax
' fields. InitClass builds the schema, including the column order, the non-null rules, the length
' limits and a primary key on qAgentCode. InitVars re-binds the cached column fields by name after
' a clone. Rows are always created through NewRowFromBuilder, so every row in the table is a
' spGetAgentListingRow, which lets the accessors, Find and the row events cast to that type
' without a check. The four overridden row-event hooks forward base DataTable notifications as
' typed events, and raise them only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetAgentListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetAgentListingRow)
            
            ''' <summary>
            ''' Returns the cached GSTRegNo column, so callers avoid a by-name lookup; the field is
            ''' set by InitClass and re-bound by InitVars, and it rejects DBNull and strings longer
            ''' than 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegNo
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached GSTRegDate column, typed Date and non-nullable, so each row must
            ''' carry a real date here even when GSTRegNo holds no meaningful value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached CrSettlementLag column, typed Integer and non-nullable; no range
            ''' is enforced, so negative or zero values are accepted by the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrSettlementLag
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached SubAgentType column, limited to 9 characters like qAgentType; a
            ''' 10-character value is rejected when it is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentType
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached qCompanyID column, the shortest text limit in the table at 5
            ''' characters, so "ABCDE" is accepted and "ABCDEF" throws on assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached KeyInBy column, a required string of up to 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached KeyInDate column, a required Date with no default, so callers
            ''' must supply it on every new row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers so that design-time grids do not list it as a data
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that remain until
                    ' AcceptChanges, so Count can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional typed access, with index running from 0 to Count minus 1; an index
            ''' outside that range throws from the underlying collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentListingRow
                Get
                    ' The cast cannot fail, because NewRowFromBuilder makes every row in this
                    ' table a spGetAgentListingRow.
                    Return CType(Me.Rows(index),spGetAgentListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change is applied to a row; the typed counterpart of
            ''' DataTable.RowChanging, fired from OnRowChanging.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowChanging As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a change has been applied to a row, fired from OnRowChanged once the
            ''' base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowChanged As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, fired from OnRowDeleting.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowDeleting As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been deleted, fired from OnRowDeleted; the row it carries is
            ''' in the Deleted state, so reading its current values throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowDeleted As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller already built, normally one from NewspGetAgentListingRow;
            ''' a row that belongs to another table, or that is already attached, is rejected by
            ''' Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentListingRow(ByVal row As spGetAgentListingRow)
                ' Adding enforces the table rules: a duplicate qAgentCode or a DBNull in any
                ' column except AgencyName raises an exception while constraints are enforced, and
                ' the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, and returns the attached row so the
            ''' caller can keep a reference to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetAgentListingRow(ByVal qAgentCode As String, ByVal AgentName As String, ByVal qAgentComCategory As String, ByVal qAgentType As String, ByVal qAgencyCode As String, ByVal AgencyName As String, ByVal StartDate As Date, ByVal Status As String, ByVal IncorporationNo As String, ByVal ContactPerson As String, ByVal Designation As String, ByVal ICNumber As String, ByVal Tel As String, ByVal Mobile As String, ByVal Email As String, ByVal SecContactPerson As String, ByVal SecDesignation As String, ByVal SecICNumber As String, ByVal SecMobile As String, ByVal SecEmail As String, ByVal Address As String, ByVal MailAddress As String, ByVal Recruiter As String, ByVal Upline As String, ByVal Rank As Integer, ByVal TrailerFlag As Short, ByVal BankAccount1 As String, ByVal BankAccount2 As String, ByVal GSTRegNo As String, ByVal GSTRegDate As Date, ByVal CrSettlementLag As Integer, ByVal SubAgentType As String, ByVal qCompanyID As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As spGetAgentListingRow
                ' NewRow goes through NewRowFromBuilder, so the cast always yields the typed row.
                Dim row0 As spGetAgentListingRow = CType(Me.NewRow,spGetAgentListingRow)
                ' The argument order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns by position; all 35 values line up one for one, and
                ' reordering either list would put values in the wrong columns or fail type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, AgentName, qAgentComCategory, qAgentType, qAgencyCode, AgencyName, StartDate, Status, IncorporationNo, ContactPerson, Designation, ICNumber, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecMobile, SecEmail, Address, MailAddress, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, CrSettlementLag, SubAgentType, qCompanyID, KeyInBy, KeyInDate}
                ' Each value is converted to its column's type and checked against MaxLength here;
                ' for example, a two-character Status throws because that column allows 1
                ' character.
                row0.ItemArray = columnValuesArray
                ' The row joins the table only after every value is set, so the uniqueness and
                ' non-null checks see the complete row.
                Me.Rows.Add(row0)
                ' The returned row is the one now held by the table, and later edits to it change
                ' the table directly.
                Return row0
            End Function
            
            ''' <summary>
            ''' Primary-key lookup that works because InitClass marks Constraint1 on qAgentCode as
            ''' the primary key; returns Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCode(ByVal qAgentCode As String) As spGetAgentListingRow
                ' The key is wrapped in a one-element array because Rows.Find takes one value per
                ' primary-key column, and this key has exactly one column.
                Return CType(Me.Rows.Find(New Object() {qAgentCode}),spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the schema with no rows, typed as this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new instance through CreateInstance, so the cast to
                ' this type always succeeds.
                Dim cln As spGetAgentListingDataTable = CType(MyBase.Clone,spGetAgentListingDataTable)
                ' Re-points the copy's column fields to its own columns by name; without this
                ' step, the column properties on the clone could still return this table's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same kind, for
            ''' example during Clone, so that copies stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGetAgentListingDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds every cached column field to the column of the same name already present in
            ''' Columns; a name missing from Columns leaves that field Nothing instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so the names here must match those used in
                ' InitClass exactly.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnqAgentType = MyBase.Columns("qAgentType")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnAgencyName = MyBase.Columns("AgencyName")
                Me.columnStartDate = MyBase.Columns("StartDate")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnIncorporationNo = MyBase.Columns("IncorporationNo")
                Me.columnContactPerson = MyBase.Columns("ContactPerson")
                Me.columnDesignation = MyBase.Columns("Designation")
                Me.columnICNumber = MyBase.Columns("ICNumber")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnMobile = MyBase.Columns("Mobile")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnSecContactPerson = MyBase.Columns("SecContactPerson")
                Me.columnSecDesignation = MyBase.Columns("SecDesignation")
                Me.columnSecICNumber = MyBase.Columns("SecICNumber")
                Me.columnSecMobile = MyBase.Columns("SecMobile")
                Me.columnSecEmail = MyBase.Columns("SecEmail")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnMailAddress = MyBase.Columns("MailAddress")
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
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Builds the schema once: it adds the 35 columns in a fixed order, then the primary
            ''' key, then the per-column null and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column name is also the name used for XML and for the lookups in InitVars;
                ' MappingType.Element writes the value as a child element when the dataset is
                ' serialized.
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnqAgentType = New Global.System.Data.DataColumn("qAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentType)
                Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnAgencyName = New Global.System.Data.DataColumn("AgencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgencyName)
                ' StartDate is one of the four Date columns; the others are GSTRegDate and
                ' KeyInDate, and all four are required.
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnIncorporationNo = New Global.System.Data.DataColumn("IncorporationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncorporationNo)
                Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDesignation)
                Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNumber)
                Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMobile)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnSecContactPerson = New Global.System.Data.DataColumn("SecContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecContactPerson)
                Me.columnSecDesignation = New Global.System.Data.DataColumn("SecDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesignation)
                Me.columnSecICNumber = New Global.System.Data.DataColumn("SecICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecICNumber)
                Me.columnSecMobile = New Global.System.Data.DataColumn("SecMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecMobile)
                Me.columnSecEmail = New Global.System.Data.DataColumn("SecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecEmail)
                Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress)
                Me.columnRecruiter = New Global.System.Data.DataColumn("Recruiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecruiter)
                Me.columnUpline = New Global.System.Data.DataColumn("Upline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpline)
                ' Rank is an Integer column and TrailerFlag is a Short column; both are required,
                ' and no range is enforced on either.
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnBankAccount1 = New Global.System.Data.DataColumn("BankAccount1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount1)
                Me.columnBankAccount2 = New Global.System.Data.DataColumn("BankAccount2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount2)
                Me.columnGSTRegNo = New Global.System.Data.DataColumn("GSTRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegNo)
                Me.columnGSTRegDate = New Global.System.Data.DataColumn("GSTRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegDate)
                Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrSettlementLag)
                Me.columnSubAgentType = New Global.System.Data.DataColumn("SubAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentType)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final true makes qAgentCode the table's primary key, which is what
                ' FindByqAgentCode relies on and which rejects a second row with the same code.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode}, true))
                ' The key column must be non-null as well as unique; the next line repeats the
                ' uniqueness rule that the constraint already imposes.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.Unique = true
                ' Agent codes are capped at 15 characters, the same cap used for Recruiter and
                ' Upline.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnqAgentType.AllowDBNull = false
                Me.columnqAgentType.MaxLength = 9
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                ' AgencyName sets only a length limit and leaves AllowDBNull at its default, which
                ' makes it the one column in the table that accepts DBNull.
                Me.columnAgencyName.MaxLength = 200
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds a single character.
                Me.columnStatus.MaxLength = 1
                Me.columnIncorporationNo.AllowDBNull = false
                Me.columnIncorporationNo.MaxLength = 20
                Me.columnContactPerson.AllowDBNull = false
                Me.columnContactPerson.MaxLength = 100
                Me.columnDesignation.AllowDBNull = false
                Me.columnDesignation.MaxLength = 100
                Me.columnICNumber.AllowDBNull = false
                Me.columnICNumber.MaxLength = 15
                Me.columnTel.AllowDBNull = false
                ' Phone fields (Tel, Mobile and SecMobile) allow 64 characters, while the email
                ' fields stop at 50.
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
                Me.columnSecMobile.AllowDBNull = false
                Me.columnSecMobile.MaxLength = 64
                Me.columnSecEmail.AllowDBNull = false
                Me.columnSecEmail.MaxLength = 50
                Me.columnAddress.AllowDBNull = false
                Me.columnAddress.MaxLength = 150
                Me.columnMailAddress.AllowDBNull = false
                Me.columnMailAddress.MaxLength = 150
                Me.columnRecruiter.AllowDBNull = false
                Me.columnRecruiter.MaxLength = 15
                Me.columnUpline.AllowDBNull = false
                Me.columnUpline.MaxLength = 15
                ' Numeric and Date columns set only AllowDBNull, because MaxLength applies to
                ' string columns alone.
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
                Me.columnqCompanyID.MaxLength = 5
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row that carries the table's schema; it stays outside Rows
            ''' until it is passed to AddspGetAgentListingRow, so the constraints are not checked
            ''' before then.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetAgentListingRow() As spGetAgentListingRow
                Return CType(Me.NewRow,spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' The factory behind NewRow, and the reason every row in this table has the typed row
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGetAgentListingRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example when building row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is committed, for Add, Change and the other row actions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' Reads the event's backing delegate field, so the typed argument object is built
                ' only when a handler is attached.
                If (Not (Me.spGetAgentListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetAgentListingRowChanged(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row change is committed; an exception thrown by a handler here stops
            ''' the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base notification is raised before the typed one, the same order as in the
                ' other three hooks.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetAgentListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentListingRowChanging(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row's current values can no longer be read; handlers
            ''' need the Original version or the key they captured earlier.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetAgentListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetAgentListingRowDeleted(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetAgentListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentListingRowDeleting(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection at once rather than only marking it Deleted, so
            ''' no pending delete is left for later change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetAgentListingRow(ByVal row As spGetAgentListingRow)
                ' Passing a row that does not belong to this table throws from Rows.Remove.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
