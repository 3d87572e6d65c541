' Defines two strongly typed DataTable classes nested in the dsCALSAVOSystem DataSet, each keeping
' one private DataColumn field per column so callers can reach columns and rows without string
' lookups. In the first table, InitClass builds nine non-null columns and a five-column primary
' key. It runs between BeginInit and EndInit on normal construction, while the serialization
' constructor and Clone instead rebind the existing columns through InitVars. NewRowFromBuilder
' and CreateInstance make the base DataTable produce instances of the typed row and table classes,
' which every typed cast here depends on. Row-change overrides forward base notifications as typed
' events, and GetTypedTableSchema supplies the XML schema used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LorvoVexDiminutionPctTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDiminutionPctTrnRow)
            
            ''' <summary>
            ''' The column fields are shared state: InitClass assigns them when the table is first
            ''' built, InitVars reassigns them by name after deserialization or cloning, and the
            ''' typed accessors simply return them.
            ''' </summary>
            Private columnDiminutionDate As Global.System.Data.DataColumn
            
            Private columnAgency As Global.System.Data.DataColumn
            
            Private columnStage As Global.System.Data.DataColumn
            
            Private columnSecured As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qRank is a Double that forms part of the primary key, so rows are told apart by an
            ''' exact floating-point value rather than a rounded one.
            ''' </summary>
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnPDRate As Global.System.Data.DataColumn
            
            Private columnLGDRate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless base constructor leaves the table without columns; InitClass
                ' adds them.
                MyBase.New
                Me.TableName = "LorvoVexDiminutionPctTrn"
                ' InitClass runs between BeginInit and EndInit, the ISupportInitialize pair that
                ' DataTable implements, so its column and constraint setup is treated as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, a table and a DataSet that
                ' are both "en-US" match, so Locale is left to be inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied. No columns are created in this
                ' constructor, so the column fields stay Nothing unless InitVars runs later.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds columns and rows from the serialized data, so
                ' InitVars only has to look the columns up instead of creating them again.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if neither InitClass nor InitVars has bound the field.
                    Return Me.columnDiminutionDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecuredColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecured
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PDRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPDRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LGDRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLGDRate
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still contains rows marked Deleted until AcceptChanges runs, so they
                    ' are included in this count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPctTrnRow
                Get
                    ' index must be in the range 0 to Count - 1; the cast succeeds because
                    ' NewRowFromBuilder builds every row as the typed class.
                    Return CType(Me.Rows(index),LorvoVexDiminutionPctTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow* overrides below after the base DataTable
            ''' has handled the change, and they carry the row already cast to
            ''' LorvoVexDiminutionPctTrnRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowChanging As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowChanged As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowDeleting As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowDeleted As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                ' The row must be a detached row of this table. A row that already belongs to a
                ' table is rejected, and so is a row whose key duplicates an existing one.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPctTrnRow(ByVal DiminutionDate As Date, ByVal Agency As String, ByVal Stage As Integer, ByVal Secured As Integer, ByVal qRank As Double, ByVal PDRate As Double, ByVal LGDRate As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexDiminutionPctTrnRow
                ' NewRow builds the row through NewRowFromBuilder, so the cast holds only while
                ' that method returns a LorvoVexDiminutionPctTrnRow.
                Dim rowLorvoVexDiminutionPctTrnRow As LorvoVexDiminutionPctTrnRow = CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
                ' ItemArray assigns values by position, so this order must match the order in
                ' which InitClass adds the columns. Swapping two arguments of the same type would
                ' put the values into the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {DiminutionDate, Agency, Stage, Secured, qRank, PDRate, LGDRate, KeyInDate, KeyInBy}
                ' Values are converted to the column types here, and an Agency longer than 5
                ' characters or a KeyInBy longer than 50 is refused on assignment, before the row
                ' reaches the table.
                rowLorvoVexDiminutionPctTrnRow.ItemArray = columnValuesArray
                ' Adding the row enforces the non-null rules and the five-column key. A duplicate
                ' key raises a ConstraintException and the row is not added.
                Me.Rows.Add(rowLorvoVexDiminutionPctTrnRow)
                Return rowLorvoVexDiminutionPctTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByDiminutionDateAgencyStageSecuredqRank(ByVal DiminutionDate As Date, ByVal Agency As String, ByVal Stage As Integer, ByVal Secured As Integer, ByVal qRank As Double) As LorvoVexDiminutionPctTrnRow
                ' Rows.Find uses the primary key set by Constraint1, so the values must be given
                ' in key order: DiminutionDate, Agency, Stage, Secured, qRank. When no row
                ' matches, Find returns Nothing and the cast passes Nothing through. qRank must
                ' match exactly, so a search for 1.1 misses a row that stores 1.1000000001.
                Return CType(Me.Rows.Find(New Object() {DiminutionDate, Agency, Stage, Secured, qRank}),LorvoVexDiminutionPctTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance, which
                ' is why this cast holds.
                Dim cln As LorvoVexDiminutionPctTrnDataTable = CType(MyBase.Clone,LorvoVexDiminutionPctTrnDataTable)
                ' InitVars re-reads every field from the clone's own Columns collection, so the
                ' clone's typed accessors return the clone's columns and not this table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this when it needs a new table of the same kind, for
                ' example in Clone, so returning the typed class keeps copies typed.
                Return New LorvoVexDiminutionPctTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and a name that is not in Columns gives Nothing. The
                ' names must therefore match the ones InitClass uses exactly, including the
                ' lowercase q in qRank.
                Me.columnDiminutionDate = MyBase.Columns("DiminutionDate")
                Me.columnAgency = MyBase.Columns("Agency")
                Me.columnStage = MyBase.Columns("Stage")
                Me.columnSecured = MyBase.Columns("Secured")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnPDRate = MyBase.Columns("PDRate")
                Me.columnLGDRate = MyBase.Columns("LGDRate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets their ItemArray positions, and
                ' AddLorvoVexDiminutionPctTrnRow relies on that order. MappingType.Element writes
                ' each value as a child element in XML output.
                Me.columnDiminutionDate = New Global.System.Data.DataColumn("DiminutionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminutionDate)
                Me.columnAgency = New Global.System.Data.DataColumn("Agency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgency)
                Me.columnStage = New Global.System.Data.DataColumn("Stage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStage)
                Me.columnSecured = New Global.System.Data.DataColumn("Secured", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecured)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnPDRate = New Global.System.Data.DataColumn("PDRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPDRate)
                Me.columnLGDRate = New Global.System.Data.DataColumn("LGDRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLGDRate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument, true, makes this unique constraint the table's PrimaryKey.
                ' For example, two rows with the same date, Agency, Stage, Secured and qRank but
                ' different PDRate values cannot both be in the table.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiminutionDate, Me.columnAgency, Me.columnStage, Me.columnSecured, Me.columnqRank}, true))
                ' All nine columns reject DBNull, so a row added with any column left unset fails
                ' on Rows.Add.
                Me.columnDiminutionDate.AllowDBNull = false
                Me.columnAgency.AllowDBNull = false
                ' The Agency key column holds at most 5 characters and KeyInBy at most 50.
                Me.columnAgency.MaxLength = 5
                Me.columnStage.AllowDBNull = false
                Me.columnSecured.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnPDRate.AllowDBNull = false
                Me.columnLGDRate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexDiminutionPctTrnRow() As LorvoVexDiminutionPctTrnRow
                ' The returned row is detached: it belongs to no table until it is passed to
                ' AddLorvoVexDiminutionPctTrnRow.
                Return CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This must return the typed row class. Otherwise the casts in Item,
                ' NewLorvoVexDiminutionPctTrnRow and AddLorvoVexDiminutionPctTrnRow throw an
                ' InvalidCastException.
                Return New LorvoVexDiminutionPctTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base DataTable uses this type when it builds row arrays, so arrays such as
                ' the one returned by Select hold LorvoVexDiminutionPctTrnRow elements.
                Return GetType(LorvoVexDiminutionPctTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first. The check reads the hidden backing field that
                ' Visual Basic creates for the event, so no event-args object is created when no
                ' one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed on unchanged, so handlers can tell an add, a change, a
                    ' commit or a rollback apart from the action value.
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanged(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied; an exception thrown by a handler stops the
                ' change from happening.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanging(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is in the Deleted state, so handlers can read its values
                ' only through DataRowVersion.Original; reading current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleted(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so its current values can still be read
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleting(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                ' Rows.Remove removes the row outright instead of marking it Deleted, so the
                ' removal leaves no pending delete to be picked up later through GetChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' XmlSerializer calls this through XmlSchemaProviderAttribute. It builds a complex
                ' type holding open content plus two fixed attributes, and makes sure the set xs
                ' contains the DataSet's schema without adding an identical copy twice.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dsCALSAVOSystem is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, and validates them laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and the table class name, and
                ' they are read back when a reader needs to work out which typed table the XML
                ' belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexDiminutionPctTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for this target namespace, each one is compared byte
                ' by byte with this DataSet's schema to find an identical copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps bytes from an earlier, longer
                            ' candidate from staying at the end of the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte comparison when sizes differ,
                            ' since such schemas cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                ' Reads both streams in step while their bytes agree. For example,
                                ' with 10-byte streams that differ at byte index 4, the loop stops
                                ' with s1.Position at 5, which is not 10, so that candidate is not
                                ' a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the early Return above
                        ' leaves the method.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema exists for the namespace, or when the namespace
                ' is not in xs at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotificationRow)
            
            ''' <summary>
            ''' As in the first table, these fields are set by the table's InitClass or InitVars,
            ''' and the typed accessors return them.
            ''' </summary>
            Private columnqNotificationID As Global.System.Data.DataColumn
            
            Private columnU_ID As Global.System.Data.DataColumn
            
            Private columnTitle As Global.System.Data.DataColumn
            
            Private columnMessage As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Follows the same sequence as the first table: name, BeginInit, InitClass,
                ' EndInit.
                Me.TableName = "aaDORDAVIONotification"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Uses the same rules as the first table's copy constructor: a setting is copied
                ' only when it differs from the source's DataSet, and the source must belong to a
                ' DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the fields to them by name.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qNotificationIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Gives Nothing until the field has been bound.
                    Return Me.columnqNotificationID
                End Get
            End Property
            
            ''' <summary>
            ''' Visual Basic backs each of these events with a hidden field named after the event
            ''' plus "Event", and that field stays Nothing until a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanging As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanged As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleting As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleted As aaDORDAVIONotificationRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
