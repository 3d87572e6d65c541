' Defines part of a typed DataSet: a strongly typed table of limit-breach rows and a strongly
' typed row over a cash-projection table. BreachDTDataTable lays out ten typed columns in
' InitClass and keeps one field per column, which InitVars rebinds by name after cloning or
' deserialization. It creates a BreachDTRow for each new row and re-raises the base row events as
' typed events. Its shared GetTypedTableSchema adds the owning dataset's schema to a schema set
' unless a schema comparing equal is already there. sp_GenCashProjectionRow reads and writes its
' fields through the column objects of its owning sp_GenCashProjectionDataTable, casting each
' stored value to the property type.
Imports System.Data.SqlClient
Imports RiskkCommonLib.ClsAppConfig
Imports RiskkCommonLib.ClsCommonMsg
Imports RiskkCommonLib.CommonFunc
Imports PelnoVik.RS_ExcelReport.DsProCshFoTableAdapters

Namespace RS_ExcelReport

Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet

    Partial Public Class BreachDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of BreachDTRow)

        ''' <summary>
        ''' Typed counterparts of the base DataTable row events. They are raised from the On...
        ''' overrides below after the base handlers run, and carry the row already cast to
        ''' BreachDTRow.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event BreachDTRowChanging As BreachDTRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event BreachDTRowChanged As BreachDTRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event BreachDTRowDeleting As BreachDTRowChangeEventHandler

        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event BreachDTRowDeleted As BreachDTRowChangeEventHandler

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, so table must already belong to
        ''' a DataSet because table.DataSet is read. CaseSensitive, Locale and Namespace are copied
        ''' only when they differ from the owning DataSet's values, so a table that simply inherits
        ''' them keeps inheriting them. Prefix and MinimumCapacity are copied unconditionally, and
        ''' no columns are copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two distinct culture objects that
            ' both print as "en-US" count as equal and nothing is copied.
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
        ''' On deserialization the base constructor restores the columns from the serialized data.
        ''' InitVars must then run so the typed column fields point at those restored columns
        ''' instead of staying Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the column field cached by InitClass or InitVars. It is Nothing until one of
        ''' them has run, and the same holds for the other column properties below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AvailableLimitColumn() As DataColumn
            Get
                Return Me.columnAvailableLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TotalColumn() As DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ApprovedColumn() As DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NotesColumn() As DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LimitTypeColumn() As DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property UpdatedColumn() As DataColumn
            Get
                Return Me.columnUpdated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BreachColumn() As DataColumn
            Get
                Return Me.columnBreach
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows are BreachDTRow because NewRowFromBuilder creates them, so the cast holds. An index
        ''' outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As BreachDTRow
            Get
                Return CType(Me.Rows(index), BreachDTRow)
            End Get
        End Property

        ''' <summary>
        ''' Expects a row created by this table, for example through NewBreachDTRow. Adding a row
        ''' that already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub AddBreachDTRow(ByVal row As BreachDTRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The argument order must match the column
        ''' order laid out by InitClass, because the values are assigned positionally through
        ''' ItemArray. For example, AddBreachDTRow("F1", "S1", 100, 250, "T1", False, "", "X",
        ''' False, True) yields AvailableLimit = 100, Total = 250 and Breach = True. A LimitType
        ''' longer than 50 characters is rejected by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function AddBreachDTRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal AvailableLimit As Double, ByVal Total As Double, ByVal qEventTrxID As String, ByVal Approved As Boolean, ByVal Notes As String, ByVal LimitType As String, ByVal Updated As Boolean, ByVal Breach As Boolean) As BreachDTRow
            Dim rowBreachDTRow As BreachDTRow = CType(Me.NewRow, BreachDTRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AvailableLimit, Total, qEventTrxID, Approved, Notes, LimitType, Updated, Breach}
            rowBreachDTRow.ItemArray = columnValuesArray
            ' The row is attached only after every value is set, so Rows.Add raises the changing
            ' and changed events with action Add once, for the complete row.
            Me.Rows.Add(rowBreachDTRow)
            Return rowBreachDTRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then re-reads the column fields by name from the clone's own Columns
        ''' collection, so the clone's typed accessors refer to its columns and not to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            Dim cln As BreachDTDataTable = CType(MyBase.Clone, BreachDTDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a fresh instance of this table type, as in
        ''' Clone. Returning the typed class keeps the copy a BreachDTDataTable, so the CType in
        ''' Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New BreachDTDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the column fields by name against the current Columns collection. A missing name
        ''' leaves its field Nothing rather than throwing, since the Columns indexer returns Nothing
        ''' for unknown names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnAvailableLimit = MyBase.Columns("AvailableLimit")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnLimitType = MyBase.Columns("LimitType")
            Me.columnUpdated = MyBase.Columns("Updated")
            Me.columnBreach = MyBase.Columns("Breach")
        End Sub

        ''' <summary>
        ''' Builds the schema: each column is created with its .NET type and mapped as an XML
        ''' element. The order of the Add calls fixes the positional order that AddBreachDTRow
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnAvailableLimit = New DataColumn("AvailableLimit", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvailableLimit)
            Me.columnTotal = New DataColumn("Total", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnApproved = New DataColumn("Approved", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnNotes = New DataColumn("Notes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnLimitType = New DataColumn("LimitType", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitType)
            Me.columnUpdated = New DataColumn("Updated", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated)
            Me.columnBreach = New DataColumn("Breach", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreach)
            ' AvailableLimit and Total start at 0 in a new row instead of DBNull; the other eight
            ' columns have no default and start as DBNull.
            Me.columnAvailableLimit.DefaultValue = CType(0, Double)
            Me.columnTotal.DefaultValue = CType(0, Double)
            ' Assigning a LimitType longer than 50 characters throws an ArgumentException. No
            ' length limit is set here on the other string columns.
            Me.columnLimitType.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Returns a detached row carrying the table's schema and defaults. It joins the table only
        ''' when passed to AddBreachDTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewBreachDTRow() As BreachDTRow
            Return CType(Me.NewRow, BreachDTRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a BreachDTRow, which is what lets Item,
        ''' NewBreachDTRow and the event overrides cast rows without failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BreachDTRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the base class, so typed row handling such as building row
        ''' arrays uses BreachDTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BreachDTRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain DataTable.RowChanged subscribers see the change
        ''' before subscribers to the typed event. The typed event is raised only when it has
        ''' handlers, which skips building the wrapper object otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' BreachDTRowChangedEvent is the delegate field Visual Basic creates behind the
            ' BreachDTRowChanged event, so this check is the test for at least one subscriber.
            If (Not (Me.BreachDTRowChangedEvent) Is Nothing) Then
                RaiseEvent BreachDTRowChanged(Me, New BreachDTRowChangeEvent(CType(e.Row, BreachDTRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Follows the same pattern as OnRowChanged. Because the base handler runs first, an
        ''' exception thrown by a plain RowChanging subscriber stops the typed event from being
        ''' raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BreachDTRowChangingEvent) Is Nothing) Then
                RaiseEvent BreachDTRowChanging(Me, New BreachDTRowChangeEvent(CType(e.Row, BreachDTRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row has been marked deleted and forwards the action of the base event to
        ''' typed subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BreachDTRowDeletedEvent) Is Nothing) Then
                RaiseEvent BreachDTRowDeleted(Me, New BreachDTRowChangeEvent(CType(e.Row, BreachDTRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the deletion takes effect, after the base RowDeleting handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BreachDTRowDeletingEvent) Is Nothing) Then
                RaiseEvent BreachDTRowDeleting(Me, New BreachDTRowChangeEvent(CType(e.Row, BreachDTRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once. Delete, by contrast, only marks the
        ''' row until changes are accepted, so a row removed this way is no longer in the table to
        ''' be picked up as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveBreachDTRow(ByVal row As BreachDTRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes this table for XML serialization as a complex type with open content, tagged
        ''' with the dataset namespace and the table type name. It also adds the dataset's own
        ''' schema to xs unless an equal one is found there. The returned type is the same whichever
        ''' way that check goes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            ' Allows zero or more elements from the XML Schema namespace, validated laxly, so an
            ' inline schema may precede the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the diffgram namespace, also validated laxly;
            ' MaxOccurs keeps its default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes that record which dataset namespace and which typed table class
            ' this complex type stands for.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BreachDTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full schema of a fresh DsProCshFo; its target namespace decides whether xs is
            ' searched for an existing copy.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas under the same target namespace, each one is compared
            ' with this schema by its serialized bytes. A match returns early without adding a
            ' duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1. Each candidate reuses s2, which
                    ' SetLength(0) clears so a shorter schema does not keep trailing bytes from a
                    ' longer previous one.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading any bytes. For
                        ' example, a 1200-byte dsSchema against a 1180-byte candidate moves
                        ' straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step until s1 is exhausted or a byte pair
                            ' differs. The loop body is empty because ReadByte itself advances
                            ' both positions.
                            Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds no schema under the target namespace or no candidate compared
            ' equal. The dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    ''' <summary>
    ''' Typed row over sp_GenCashProjectionDataTable. Each property reads and writes one column
    ''' through the table's column objects, so the set of columns and their types are defined by
    ''' that table, not here.
    ''' </summary>
    Public Class sp_GenCashProjectionRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table is cached at construction in its typed form, so each accessor reaches
        ''' its column without casting Me.Table again.
        ''' </summary>
        Private tablesp_GenCashProjection As sp_GenCashProjectionDataTable

        ''' <summary>
        ''' The cast of Me.Table throws InvalidCastException if the builder belongs to a table of
        ''' another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenCashProjection = CType(Me.Table, sp_GenCashProjectionDataTable)
        End Sub

        ''' <summary>
        ''' Each getter converts the stored object with CType, so a DBNull value throws
        ''' InvalidCastException instead of returning 0, Nothing or a default date. The setters
        ''' store the value through the row indexer, which converts it to the column's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCshID() As Decimal
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.qCshIDColumn), Decimal)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.qCshIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.qFundCodeColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.StockCurrencyColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.StockCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SetDate() As Date
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.SetDateColumn), Date)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.SetDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ClearDate() As Date
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.ClearDateColumn), Date)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.ClearDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AmountFC() As Double
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.AmountFCColumn), Double)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.AmountFCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Type() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.TypeColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.TypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NAVFlag is read as Short, while StockCycle and SettlementLegFlag below are read as
        ''' Integer. CType to Short throws OverflowException if the stored value lies outside -32768
        ''' to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property NAVFlag() As Short
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.NAVFlagColumn), Short)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.NAVFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qTranID() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.qTranIDColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.qTranIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.StockCycleColumn), Integer)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.StockCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.qTrnCodeColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.qTrnCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SettlementLegFlag() As Integer
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.SettlementLegFlagColumn), Integer)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.SettlementLegFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.qCPCodeColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.FundNameColumn), String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.FundNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AmountSC() As Double
            Get
                Return CType(Me(Me.tablesp_GenCashProjection.AmountSCColumn), Double)
            End Get
            Set
                Me(Me.tablesp_GenCashProjection.AmountSCColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class sp_GenCashProjectionSummaryRow
        Inherits DataRow

    End Class

End Class

End Namespace
