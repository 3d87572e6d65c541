' Defines the typed table for the agent listing result set inside the DsProAgyBo dataset: 35 typed
' columns, typed row access, add, find, remove and clone helpers, and strongly typed row events.
' InitClass builds the schema once, and InitVars later re-reads the column references by name.
' Every column property and the positional add overload depend on those column fields and on the
' column order set in InitClass. Rows are created through NewRow, which calls NewRowFromBuilder,
' so each row is a spGetAgentListingRow and the typed casts elsewhere succeed. Each row event
' override calls the base DataTable handler first and then raises the typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetAgentListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetAgentListingRow)
            
            ''' <summary>
            ''' Returns the field that InitClass sets on a new schema and InitVars re-binds after
            ''' cloning. If InitVars has not run against the current columns, this can return a
            ''' stale reference or Nothing. The DebuggerNonUserCode attribute on these members makes
            ''' the debugger step over them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegNo
                End Get
            End Property
            
            ''' <summary>
            ''' GSTRegDate is a Date column marked non-null in InitClass. A value is therefore
            ''' always required, though Date.MinValue is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRegDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRegDate
                End Get
            End Property
            
            ''' <summary>
            ''' CrSettlementLag is an Integer column marked non-null. It has no range rule, so
            ''' negative values are stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrSettlementLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrSettlementLag
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentType is limited to 9 characters, the same limit as qAgentType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentType
                End Get
            End Property
            
            ''' <summary>
            ''' qCompanyID has the tightest length limit among the identifier-style columns, at 5
            ''' characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is a required string of up to 50 characters. The table stores whatever value
            ''' the caller supplies and does not fill it in itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is required, but the table sets no default. Callers must supply it on
            ''' every new row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the collection, including rows marked Deleted that have not been
            ''' accepted yet. Browsable(false) hides it from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the rows by position, not by key. An index outside 0 to Count minus 1 throws
            ''' from the row collection. The cast succeeds because NewRowFromBuilder only builds
            ''' spGetAgentListingRow instances.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentListingRow
                Get
                    Return CType(Me.Rows(index),spGetAgentListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed. An exception thrown by a
            ''' handler propagates to the code that made the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowChanging As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the untyped RowChanged event, because the base
            ''' handler runs first.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowChanged As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted. The row's values can still be read at this
            ''' point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowDeleting As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion. Reading the current values of e.Row at this point throws,
            ''' because the row is in the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentListingRowDeleted As spGetAgentListingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built with NewspGetAgentListingRow. A duplicate qAgentCode fails the
            ''' primary key constraint. A row already attached to a table, or a null in a required
            ''' column, is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentListingRow(ByVal row As spGetAgentListingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from 35 positional values. The parameter order must match the
            ''' column order in InitClass, because the values are assigned through ItemArray by
            ''' position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetAgentListingRow(ByVal qAgentCode As String, ByVal AgentName As String, ByVal qAgentComCategory As String, ByVal qAgentType As String, ByVal qAgencyCode As String, ByVal AgencyName As String, ByVal StartDate As Date, ByVal Status As String, ByVal IncorporationNo As String, ByVal ContactPerson As String, ByVal Designation As String, ByVal ICNumber As String, ByVal Tel As String, ByVal Mobile As String, ByVal Email As String, ByVal SecContactPerson As String, ByVal SecDesignation As String, ByVal SecICNumber As String, ByVal SecMobile As String, ByVal SecEmail As String, ByVal Address As String, ByVal MailAddress As String, ByVal Recruiter As String, ByVal Upline As String, ByVal Rank As Integer, ByVal TrailerFlag As Short, ByVal BankAccount1 As String, ByVal BankAccount2 As String, ByVal GSTRegNo As String, ByVal GSTRegDate As Date, ByVal CrSettlementLag As Integer, ByVal SubAgentType As String, ByVal qCompanyID As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As spGetAgentListingRow
                ' NewRow yields a detached row with this table's schema. It only joins the table
                ' if every step below succeeds.
                Dim rowspGetAgentListingRow As spGetAgentListingRow = CType(Me.NewRow,spGetAgentListingRow)
                ' The position of each value selects its column. For example, the 25th value,
                ' Rank, lands in the 25th column created in InitClass, which is the Integer Rank
                ' column. Reordering either list silently puts values into the wrong columns, or
                ' fails on a type mismatch.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, AgentName, qAgentComCategory, qAgentType, qAgencyCode, AgencyName, StartDate, Status, IncorporationNo, ContactPerson, Designation, ICNumber, Tel, Mobile, Email, SecContactPerson, SecDesignation, SecICNumber, SecMobile, SecEmail, Address, MailAddress, Recruiter, Upline, Rank, TrailerFlag, BankAccount1, BankAccount2, GSTRegNo, GSTRegDate, CrSettlementLag, SubAgentType, qCompanyID, KeyInBy, KeyInDate}
                ' Values are checked here against each column's type and MaxLength. For example, a
                ' 16-character qAgentCode exceeds the limit of 15 and throws, leaving the table
                ' unchanged. A Nothing string leaves that column null, which the required columns
                ' reject when the row is added.
                rowspGetAgentListingRow.ItemArray = columnValuesArray
                ' Adding runs the unique constraint on qAgentCode and the null checks, and raises
                ' the changing and changed events with the Add action.
                Me.Rows.Add(rowspGetAgentListingRow)
                ' The added row is returned so that callers can read or edit it without looking it
                ' up again.
                Return rowspGetAgentListingRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key. It returns Nothing when no row has that code, so
            ''' callers must test the result before using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCode(ByVal qAgentCode As String) As spGetAgentListingRow
                ' Rows.Find needs the table's primary key. InitClass sets the key to qAgentCode
                ' through the constraint created with isPrimaryKey True, so a single-element key
                ' array is passed here.
                Return CType(Me.Rows.Find(New Object() {qAgentCode}),spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema and constraints but no rows, and returns the copy as the typed
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone gets its new instance from CreateInstance, so the result can be
                ' cast to this type.
                Dim cln As spGetAgentListingDataTable = CType(MyBase.Clone,spGetAgentListingDataTable)
                ' Re-binds the column fields to the clone's own columns, so the column properties
                ' on the clone return the clone's columns rather than this table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create new instances of this typed class, for example during
            ''' Clone, instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGetAgentListingDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column field by name from the current collection. A name that is not
            ''' present gives Nothing, so these names must match the ones used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The qAgentCode field is what FindByqAgentCode relies on indirectly, because it
                ' holds the primary key column.
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnqAgentType = MyBase.Columns("qAgentType")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnAgencyName = MyBase.Columns("AgencyName")
                ' StartDate, GSTRegDate and KeyInDate are the three Date columns, and each is
                ' re-bound here like the strings.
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
                ' Rank and CrSettlementLag are Integer columns and TrailerFlag is a Short column.
                ' All other non-date columns are strings.
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnTrailerFlag = MyBase.Columns("TrailerFlag")
                Me.columnBankAccount1 = MyBase.Columns("BankAccount1")
                Me.columnBankAccount2 = MyBase.Columns("BankAccount2")
                Me.columnGSTRegNo = MyBase.Columns("GSTRegNo")
                Me.columnGSTRegDate = MyBase.Columns("GSTRegDate")
                Me.columnCrSettlementLag = MyBase.Columns("CrSettlementLag")
                Me.columnSubAgentType = MyBase.Columns("SubAgentType")
                ' qCompanyID and the two columns after it are the last columns added by InitClass,
                ' so they are also the last three positions in the positional add overload.
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Creates the 35 columns in a fixed order, then adds the key constraint and the column
            ''' rules. That order is the ItemArray order used by the positional add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps as an XML element, and none has a computed expression.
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
                ' Rank is created as an Integer column, so ItemArray converts or rejects a
                ' non-numeric value for it.
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                ' TrailerFlag is a Short column, so values outside -32768 to 32767 cannot be
                ' stored.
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
                ' The final argument, True, makes this unique constraint the table's primary key.
                ' Without it, FindByqAgentCode would throw for lack of a key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode}, true))
                Me.columnqAgentCode.AllowDBNull = false
                ' The unique constraint on qAgentCode already exists from the line above, so this
                ' setting adds no second constraint.
                Me.columnqAgentCode.Unique = true
                ' MaxLength limits only string columns, and it is checked whenever a value is
                ' assigned.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnqAgentType.AllowDBNull = false
                Me.columnqAgentType.MaxLength = 9
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                ' AgencyName is the only column without AllowDBNull set to False. Of all 35
                ' columns, it is the only one that can hold null.
                Me.columnAgencyName.MaxLength = 200
                Me.columnStartDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds a single character, so any longer string is rejected when assigned.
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
                ' Rank and TrailerFlag get no MaxLength, because it does not apply to numeric
                ' columns. Only the null rule applies to them.
                Me.columnRank.AllowDBNull = false
                Me.columnTrailerFlag.AllowDBNull = false
                Me.columnBankAccount1.AllowDBNull = false
                Me.columnBankAccount1.MaxLength = 20
                Me.columnBankAccount2.AllowDBNull = false
                Me.columnBankAccount2.MaxLength = 20
                Me.columnGSTRegNo.AllowDBNull = false
                Me.columnGSTRegNo.MaxLength = 50
                ' The null rule on this Date column is satisfied by any date, including
                ' Date.MinValue, which is what Nothing becomes when passed as a VB Date.
                Me.columnGSTRegDate.AllowDBNull = false
                Me.columnCrSettlementLag.AllowDBNull = false
                Me.columnSubAgentType.AllowDBNull = false
                Me.columnSubAgentType.MaxLength = 9
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' This is the last rule set. After InitClass, every column except AgencyName needs
                ' a value before a row can be added.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the schema but without the required values. It
            ''' must be filled in before AddspGetAgentListingRow accepts it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetAgentListingRow() As spGetAgentListingRow
                ' The cast holds because NewRow goes through NewRowFromBuilder below.
                Return CType(Me.NewRow,spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow. This is the only place rows of this table are
            ''' constructed, which makes every typed cast here valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder ties the row to this table, so a row made here cannot be added to a
                ' different table.
                Return New spGetAgentListingRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetAgentListingRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is committed. The base call raises the untyped RowChanged
            ''' event before the typed event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action tells handlers which kind of change occurred, such as Add, Change,
                ' Commit or Rollback.
                RaiseEvent spGetAgentListingRowChanged(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied, so typed handlers can inspect the proposed row
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' An exception from a typed handler propagates out of the change, so the change
                ' does not complete.
                RaiseEvent spGetAgentListingRowChanging(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after the row has been marked Deleted. The typed handlers receive a row whose
            ''' current values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spGetAgentListingRowDeleted(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before deletion, while the row's values are still available to handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The base handler runs first, so untyped RowDeleting handlers see the row before
                ' the typed handlers do.
                RaiseEvent spGetAgentListingRowDeleting(Me, New spGetAgentListingRowChangeEvent(CType(e.Row,spGetAgentListingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it Deleted. No
            ''' pending delete is kept for later processing. A row that is not in this table causes
            ''' Rows.Remove to throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetAgentListingRow(ByVal row As spGetAgentListingRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
