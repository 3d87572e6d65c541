' Defines strongly typed DataTable classes nested in the DsProAgyBo DataSet, each mapping fixed,
' named columns to cached DataColumn fields. For the first table, InitClass defines eight columns,
' all non-nullable, with a primary key over EffectiveDate, qCommAssetClass, qAgentComCategory and
' Rank. Rows enter that table through typed Add overloads, are found by that key and leave through
' Remove. Column fields are set either by InitClass, which creates the columns, or by InitVars,
' which looks up existing columns by name after deserialization or cloning. Row changes flow from
' the DataTable's On* overrides into typed events, and a shared schema method describes the table
' for XML while adding the DataSet schema to a schema set unless a byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentCommChartCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCommChartCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty typed table that copies another table's name, prefix and minimum
            ''' capacity, plus its case sensitivity, locale and namespace only where these differ
            ''' from that table's DataSet. Settings equal to the DataSet's are left to be inherited.
            ''' It reads table.DataSet, so the source table must belong to a DataSet. No columns are
            ''' created and no column fields are bound here, so the column properties return Nothing
            ''' until InitVars runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Unlike the three settings above, Prefix and MinimumCapacity are copied with no
                ' comparison against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns, rows and constraints from
            ''' the serialized data. InitVars then binds the cached column fields to those restored
            ''' columns by name. Without that call, every column property of the deserialized table
            ''' would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the EffectiveDate column, the first of the four primary-key columns. Like
            ''' the other column properties, it reads a field set by InitClass or InitVars rather
            ''' than looking the column up by name on each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            ''' <summary>
            ''' Second key column, a required string of at most 3 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' Third key column, a required string of at most 15 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            ''' <summary>
            ''' Rank is the fourth and last key column, an Integer. Two rows with the same date,
            ''' asset class and category can coexist if their Rank values differ, for example 1 and
            ''' 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRank
                End Get
            End Property
            
            ''' <summary>
            ''' OvrRate is a required Double outside the key, so changing it on an existing row can
            ''' never cause a key clash.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrRate
                End Get
            End Property
            
            ''' <summary>
            ''' CalcBasis is a required string limited to 10 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalcBasis
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy (string, at most 50 characters) and KeyInDate (Date) are both required and
            ''' sit outside the key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts the live row collection. The count therefore includes added and modified
            ''' rows, as well as rows marked Deleted that have not yet been accepted.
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
            
            ''' <summary>
            ''' Indexes by position in the row collection; an index outside 0 to Count - 1 raises
            ''' IndexOutOfRangeException from the collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCommChartCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentCommChartCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the On* overrides below, after the base
            ''' DataTable has handled the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCommChartCalsavoRowChanging As _AgentCommChartCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCommChartCalsavoRowChanged As _AgentCommChartCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCommChartCalsavoRowDeleting As _AgentCommChartCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentCommChartCalsavoRowDeleted As _AgentCommChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's NewRow or New_AgentCommChartCalsavoRow. Rows.Add
            ''' checks the key and non-null rules at this point: a duplicate key raises
            ''' ConstraintException, and a missing required value raises NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCommChartCalsavoRow(ByVal row As _AgentCommChartCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller can keep a
            ''' reference to the attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentCommChartCalsavoRow(ByVal EffectiveDate As Date, ByVal qCommAssetClass As String, ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal OvrRate As Double, ByVal CalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentCommChartCalsavoRow
                Dim _AgentCommChartCalsavoRowValue As _AgentCommChartCalsavoRow = CType(Me.NewRow,_AgentCommChartCalsavoRow)
                ' ItemArray assigns by position, so this order must match the column order in
                ' InitClass. Swapping CalcBasis and KeyInBy here would store each value under the
                ' other column.
                Dim columnValuesArray() As Object = New Object() {EffectiveDate, qCommAssetClass, qAgentComCategory, Rank, OvrRate, CalcBasis, KeyInBy, KeyInDate}
                _AgentCommChartCalsavoRowValue.ItemArray = columnValuesArray
                ' Example: calling this twice with the same EffectiveDate, "ABC", the same
                ' category and Rank 1 fails on the second call with ConstraintException, even if
                ' OvrRate differs, because only the four key columns decide uniqueness.
                Me.Rows.Add(_AgentCommChartCalsavoRowValue)
                Return _AgentCommChartCalsavoRowValue
            End Function
            
            ''' <summary>
            ''' Looks a row up by primary key. Values must be passed in key order (EffectiveDate,
            ''' qCommAssetClass, qAgentComCategory, Rank), and Nothing is returned when no row has
            ''' that key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEffectiveDateqCommAssetClassqAgentComCategoryRank(ByVal EffectiveDate As Date, ByVal qCommAssetClass As String, ByVal qAgentComCategory As String, ByVal Rank As Integer) As _AgentCommChartCalsavoRow
                ' Rows.Find works only because InitClass creates the unique constraint with its
                ' primary-key flag set; the object array is matched to the key columns by
                ' position.
                Return CType(Me.Rows.Find(New Object() {EffectiveDate, qCommAssetClass, qAgentComCategory, Rank}),_AgentCommChartCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Produces a table with the same schema but no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone obtains its new table through CreateInstance, which is why this
                ' cast to the typed class holds.
                Dim cln As _AgentCommChartCalsavoDataTable = CType(MyBase.Clone,_AgentCommChartCalsavoDataTable)
                ' InitVars re-reads the clone's columns by name, so each cached field refers to a
                ' column that belongs to the clone.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh instance, as in Clone, so
            ''' copies keep this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentCommChartCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached field by name to a column already present in the table, as needed
            ''' after deserialization and cloning. A name missing from Columns yields Nothing for
            ''' that field rather than an error, so renaming a column in InitClass without renaming
            ''' it here leaves that property returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnOvrRate = MyBase.Columns("OvrRate")
                Me.columnCalcBasis = MyBase.Columns("CalcBasis")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Creates the eight columns and adds them in a fixed order, which ItemArray and the
            ''' value-taking Add overload rely on. It then sets the primary key and the per-column
            ''' null and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column appear as a child element, not an
                ' attribute, when the table is written as XML.
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnOvrRate = New Global.System.Data.DataColumn("OvrRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrRate)
                Me.columnCalcBasis = New Global.System.Data.DataColumn("CalcBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcBasis)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing true makes this unique constraint the table's primary key, which Find
                ' then uses; its name is "Constraint1".
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEffectiveDate, Me.columnqCommAssetClass, Me.columnqAgentComCategory, Me.columnRank}, true))
                ' Every one of the eight columns rejects DBNull. A row from NewRow that still has
                ' any column unset therefore fails when added.
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnqCommAssetClass.AllowDBNull = false
                ' MaxLength applies to string columns; assigning a 4-character value such as
                ' "ABCD" to qCommAssetClass raises ArgumentException.
                Me.columnqCommAssetClass.MaxLength = 3
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnRank.AllowDBNull = false
                Me.columnOvrRate.AllowDBNull = false
                Me.columnCalcBasis.AllowDBNull = false
                Me.columnCalcBasis.MaxLength = 10
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it does not appear in Rows or count
            ''' toward Count until it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentCommChartCalsavoRow() As _AgentCommChartCalsavoRow
                Return CType(Me.NewRow,_AgentCommChartCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The builder comes from the base DataTable, which passes it in whenever a row is
            ''' created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The DataTable calls this method for every new row, including rows created by
                ' NewRow and Clone. That is why rows from this table can always be cast to
                ' _AgentCommChartCalsavoRow.
                Return New _AgentCommChartCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type this table holds, which it uses when it allocates
            ''' arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_AgentCommChartCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Each change override calls the base first, so untyped RowChanged handlers run before
            ''' typed ones. The typed event args are only built when at least one typed handler is
            ''' attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' _AgentCommChartCalsavoRowChangedEvent is the hidden delegate field Visual Basic
                ' creates for the event; it is Nothing when no handler is attached.
                If (Not (Me._AgentCommChartCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentCommChartCalsavoRowChanged(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing is raised before the change takes effect, so an exception thrown by a
            ''' handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentCommChartCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentCommChartCalsavoRowChanging(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleted is raised after the row is marked deleted. Reading its current values then
            ''' throws DeletedRowInaccessibleException, so handlers must read
            ''' DataRowVersion.Original instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentCommChartCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentCommChartCalsavoRowDeleted(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting is raised before the row is marked deleted, while its current values are
            ''' still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentCommChartCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentCommChartCalsavoRowDeleting(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table outright instead of marking it Deleted,
            ''' so no pending deletion is left in the table's change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentCommChartCalsavoRow(ByVal row As _AgentCommChartCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema complex type that describes this table for XML serialization.
            ''' It also ensures the schema of the whole DsProAgyBo DataSet is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo instance supplies the DataSet namespace and the full DataSet
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' so an inline schema may precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' where DataSet change data is written; MaxOccurs keeps its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes record the DataSet namespace and this table's type name,
                ' telling a reader which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentCommChartCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' dsSchema is the schema of the entire DataSet and is shared by all of its tables.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has no schema under the same target namespace, the comparison is skipped
                ' and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2 after SetLength(0) empties it, so bytes from an earlier
                        ' candidate never remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of different serialized length are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step, stopping at the first differing byte
                                ' pair or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the method returns
                                ' without adding, so calling this for several tables of the same
                                ' DataSet does not add an identical schema twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns from inside the loop
                        ' or falls through.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching schema was found; the same complex type is returned on
                ' both paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentMasterHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentMasterHstRow)
            
            ''' <summary>
            ''' Builds the empty history table under its fixed name. InitClass runs between
            ''' BeginInit and EndInit, so the table stays in initialization mode while its columns
            ''' and constraints are set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentMasterHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Follows the same rules as the first table's matching constructor. Name, prefix and
            ''' capacity are always copied, while case sensitivity, locale and namespace are copied
            ''' only where they differ from the source's DataSet. The source must belong to a
            ''' DataSet, and neither columns nor column fields are set up here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' As above, locales are compared by name rather than by object.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the history table from serialized data, then binds its column fields by
            ''' name through InitVars so the column properties are usable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property of the history table returns a cached field and is Nothing
            ''' until InitClass or InitVars has set it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCommCatColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCommCat
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSubAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLstLinkAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLstLinkAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' AgentRank and SubAgentRank are separate columns, each read from its own cached
            ''' field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field directly, so a table built by the Friend constructor
                    ' without a later InitVars call returns Nothing here.
                    Return Me.columnSubAgentRank
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
