' Defines, inside the dsCALSAVOSystem DataSet, a typed DataTable for LorvoVexDiminutionPctTrn
' records. It has nine non-null columns, and five of them (DiminutionDate, Agency, Stage, Secured,
' qRank) form a unique constraint that is also the primary key. Typed wrappers over the base Rows
' collection handle access, add, find and remove. The public constructor builds the columns
' through InitClass, while deserialization and Clone rebind the cached column fields through
' InitVars, so the Column properties rely on one of those having run. Base row events are
' re-raised as typed events, and a shared schema-provider method gives XML serialization a table
' type while adding the DataSet schema to the caller's schema set when no matching copy is found
' there. A second typed table, aaDORDAVIONotification, follows the same construction pattern.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProvider makes XML serialization call the shared GetTypedTableSchema method for
        ''' this type's schema instead of building one by reflection.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LorvoVexDiminutionPctTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexDiminutionPctTrnRow)
            
            ''' <summary>
            ''' These column fields are cached references, set by InitClass when the table is built
            ''' from scratch or by InitVars after deserialization or cloning; until then they are
            ''' Nothing, and so are the Column properties that return them.
            ''' </summary>
            Private columnDiminutionDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Agency is part of the five-column key and is limited to 5 characters by InitClass.
            ''' </summary>
            Private columnAgency As System.Data.DataColumn
            
            Private columnStage As System.Data.DataColumn
            
            Private columnSecured As System.Data.DataColumn
            
            ''' <summary>
            ''' qRank is a Double yet belongs to the key, so lookups must supply exactly the stored
            ''' value.
            ''' </summary>
            Private columnqRank As System.Data.DataColumn
            
            Private columnPDRate As System.Data.DataColumn
            
            Private columnLGDRate As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, so the columns and constraint are added
                ' to an already named table.
                Me.TableName = "LorvoVexDiminutionPctTrn"
                ' InitClass runs between BeginInit and EndInit, so the table is in its
                ' initializing state while the columns and the unique constraint are added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is dereferenced here, so the source table must belong to a DataSet
                ' or a NullReferenceException results.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive, Locale and Namespace are copied only when they differ from
                    ' the source DataSet's values; otherwise this table keeps inheriting them from
                    ' whichever DataSet it later joins.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return the cached DataColumn objects, letting callers index
            ''' rows or build expressions without spelling out column names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDiminutionDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAgency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecuredColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecured
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PDRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPDRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LGDRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLGDRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids; the count includes rows
            ''' marked Deleted, because the Rows collection keeps them until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the default property it allows table(i); an index outside 0 to Count - 1 throws
            ''' from the Rows collection before the cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPctTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexDiminutionPctTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, each carrying
            ''' the typed row and the DataRowAction of the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowChanging As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowChanged As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowDeleting As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexDiminutionPctTrnRowDeleted As LorvoVexDiminutionPctTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewLorvoVexDiminutionPctTrnRow on this table; Rows.Add
            ''' throws if it belongs to another table, if a key duplicates an existing row, or if
            ''' any column is still DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, returning it so the caller can keep
            ''' working with the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexDiminutionPctTrnRow( _
                        ByVal DiminutionDate As Date,  _
                        ByVal Agency As String,  _
                        ByVal Stage As Integer,  _
                        ByVal Secured As Integer,  _
                        ByVal qRank As Double,  _
                        ByVal PDRate As Double,  _
                        ByVal LGDRate As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexDiminutionPctTrnRow
                Dim rowLorvoVexDiminutionPctTrnRow As LorvoVexDiminutionPctTrnRow = CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
                ' The array order must match the column order set up in InitClass, since ItemArray
                ' assigns by position: Stage goes to the third column and KeyInBy to the ninth.
                Dim columnValuesArray() As Object = New Object() {DiminutionDate, Agency, Stage, Secured, qRank, PDRate, LGDRate, KeyInDate, KeyInBy}
                ' Setting ItemArray checks each value against its column, so an Agency longer than
                ' 5 characters fails here before the row is added.
                rowLorvoVexDiminutionPctTrnRow.ItemArray = columnValuesArray
                ' Adding enforces the unique key and the non-null rules; a duplicate key throws a
                ' ConstraintException and leaves the row detached.
                Me.Rows.Add(rowLorvoVexDiminutionPctTrnRow)
                Return rowLorvoVexDiminutionPctTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByDiminutionDateAgencyStageSecuredqRank(ByVal DiminutionDate As Date, ByVal Agency As String, ByVal Stage As Integer, ByVal Secured As Integer, ByVal qRank As Double) As LorvoVexDiminutionPctTrnRow
                ' Rows.Find searches the primary key that InitClass set through the unique
                ' constraint, taking values in key column order and returning Nothing on no match.
                ' For example, a DiminutionDate carrying a time of 10:00 will not match a stored
                ' midnight date, and a qRank of 2.0000001 will not match 2.0.
                Return CType(Me.Rows.Find(New Object() {DiminutionDate, Agency, Stage, Secured, qRank}),LorvoVexDiminutionPctTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema into
                ' it, so the clone's column objects may not be the ones its fields were first set
                ' to.
                Dim cln As LorvoVexDiminutionPctTrnDataTable = CType(MyBase.Clone,LorvoVexDiminutionPctTrnDataTable)
                ' Rebinding by name points the clone's cached fields at its own columns, not at
                ' any columns of the source table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class uses this to make an empty instance of the typed class whenever
                ' it needs a new table of the same kind, as in Clone.
                Return New LorvoVexDiminutionPctTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by name, so these strings must match the names used in InitClass; an
                ' unknown name yields Nothing instead of an error.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order that the array in
                ' AddLorvoVexDiminutionPctTrnRow depends on; MappingType.Element makes each value
                ' an XML child element when the table is written as XML.
                Me.columnDiminutionDate = New System.Data.DataColumn("DiminutionDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminutionDate)
                Me.columnAgency = New System.Data.DataColumn("Agency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgency)
                Me.columnStage = New System.Data.DataColumn("Stage", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStage)
                Me.columnSecured = New System.Data.DataColumn("Secured", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecured)
                Me.columnqRank = New System.Data.DataColumn("qRank", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnPDRate = New System.Data.DataColumn("PDRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPDRate)
                Me.columnLGDRate = New System.Data.DataColumn("LGDRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLGDRate)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument makes this constraint the table's primary key, which
                ' FindByDiminutionDateAgencyStageSecuredqRank uses. Two rows with the same date,
                ' Agency "ABC", Stage 1, Secured 0 and qRank 2.0 clash even if their PDRate
                ' differs.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnDiminutionDate, Me.columnAgency, Me.columnStage, Me.columnSecured, Me.columnqRank}, true))
                ' No column allows DBNull and none has a default value, so a row from
                ' NewLorvoVexDiminutionPctTrnRow must have all nine values set before it can be
                ' added.
                Me.columnDiminutionDate.AllowDBNull = false
                Me.columnAgency.AllowDBNull = false
                ' Agency values longer than 5 characters are rejected when assigned.
                Me.columnAgency.MaxLength = 5
                Me.columnStage.AllowDBNull = false
                Me.columnSecured.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnPDRate.AllowDBNull = false
                Me.columnLGDRate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy values are limited to 50 characters.
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexDiminutionPctTrnRow() As LorvoVexDiminutionPctTrnRow
                ' The new row is detached and every column is DBNull; it joins the table only when
                ' passed to AddLorvoVexDiminutionPctTrnRow.
                Return CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Rows are created as LorvoVexDiminutionPctTrnRow here. This is what lets the casts
                ' in Item, AddLorvoVexDiminutionPctTrnRow and the row events succeed.
                Return New LorvoVexDiminutionPctTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, so row arrays it builds, such
                ' as Select results, hold this type.
                Return GetType(LorvoVexDiminutionPctTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain RowChanged event run before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The implicit backing field of the event is checked so no event arguments are
                ' built when nobody is listening.
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanged(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing and Deleting fire before the change is applied, so an exception thrown
                ' by a handler propagates out of the operation that started it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanging(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleted(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' As in the other overrides, base handlers run first and the typed event is raised
                ' only when a handler is attached.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleting(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                ' Rows.Remove takes the row out of the table and leaves it detached, instead of
                ' marking it Deleted, so no deletion remains among the table's pending changes.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type handed to XML serialization: a sequence of two wildcard
                ' elements plus two fixed attributes that name the DataSet namespace and this
                ' table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and serializable schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema
                ' elements, including none, appear first.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' This wildcard accepts diffgram content and, with MinOccurs 1 and the default
                ' MaxOccurs, must appear exactly once.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace is taken from a new dsCALSAVOSystem. It therefore always matches the
                ' DataSet's declared namespace, not that of any instance in use.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexDiminutionPctTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds schemas for this target
                ' namespace; otherwise the DataSet schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, while s2 is emptied with
                        ' SetLength(0) and reused for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first, so a byte-by-byte comparison runs
                            ' only for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while bytes agree. With s1 holding
                                ' A,B,C and s2 holding A,X,C, the loop reads A against A, then B
                                ' against X, and stops at position 2, which is short of the
                                ' length, so that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves the schema set unchanged, so no second
                                    ' copy of the DataSet schema is added.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate passed the comparison, so
                ' the DataSet schema is added before the type is returned.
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
            Inherits System.Data.TypedTableBase(Of aaDORDAVIONotificationRow)
            
            ''' <summary>
            ''' Column references for this table, read by Column properties such as
            ''' qNotificationIDColumn.
            ''' </summary>
            Private columnqNotificationID As DataColumn
            
            Private columnU_ID As DataColumn
            
            Private columnTitle As DataColumn
            
            Private columnMessage As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, and InitClass runs between
                ' BeginInit and EndInit, as in the other typed table.
                Me.TableName = "aaDORDAVIONotification"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from those
                ' of the source table's DataSet, so equal values keep being inherited.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the serialized columns, and InitVars then rebinds
                ' the cached column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qNotificationIDColumn() As DataColumn
                Get
                    ' Returns the cached column, which is Nothing until InitClass or InitVars has
                    ' set it.
                    Return Me.columnqNotificationID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
