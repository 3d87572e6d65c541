' Holds XML-serializable typed table classes nested in the DsProGenBo DataSet, where each table
' exposes strongly typed rows, row accessors and row-change events over a plain DataTable. The
' spGenCashFXAvgCost table shows the full lifecycle: the constructors set the table name and
' bracket InitClass with BeginInit/EndInit, NewRowFromBuilder makes every created row typed, and
' the OnRow* overrides forward base notifications as typed events. Each GetTypedTableSchema
' describes a table for the XmlSerializer and registers the dataset's schema in the caller's
' XmlSchemaSet, and that set is the only state shared between calls. The spGetPortHoldingMatch
' table adds read-only DataColumn accessors for its fund, stock, UFV, currency and DiffCheck
' columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Windows.Forms

Namespace RS_SysaVel
    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)

            ''' <summary>
            ''' The XmlSchemaProviderAttribute on a table class names this method, so the
            ''' XmlSerializer calls it to get the table's schema type. It builds a complex type of
            ''' two wildcard particles and two fixed attributes. It then adds the DsProGenBo schema
            ''' to xs unless a schema that compares equal is already registered under the same
            ''' target namespace.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProGenBo is created on every call only to read its Namespace and its
                ' serializable schema, so each call pays for building a full dataset.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard allows inline schema elements zero to unbounded times, and
                ' Lax validates them only when a matching schema is known, skipping them
                ' otherwise.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element
                ' must follow any inline schema.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties serialized instances to the dataset's own
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value names the table class, so a reader can tell which typed table
                ' the XML describes.
                attribute2.FixedValue = "LorvoVexCashFXAvgCostHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the dataset's
                ' target namespace; otherwise control goes straight to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, XmlSchema)
                            ' Truncating s2 before each write keeps a longer earlier candidate
                            ' from leaving trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is a cheap first filter: a 1200-byte candidate against a
                            ' 1180-byte reference is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or at the first unequal pair.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 is taken as a match, so the type is
                                ' returned and the schema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Control reaches this point when the namespace was absent or no candidate
                ' compared equal, so the dataset schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function

        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(), _
         XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class spGenCashFXAvgCostDataTable
            Inherits TypedTableBase(Of spGenCashFXAvgCostRow)

            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so that column setup is applied as one
            ''' initialization before the table is used.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "spGenCashFXAvgCost"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies settings from an existing table without copying its rows or columns.
            ''' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ''' source's DataSet, so values the source inherits are left to be inherited here too.
            ''' The source must belong to a DataSet, because a Nothing DataSet makes these
            ''' comparisons throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two different CultureInfo
                ' objects that are both "en-US" count as equal and Locale is not set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Deserialization constructor: the base restores the table from info first, and
            ''' InitVars then runs against the restored table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count includes rows marked Deleted, because the Rows collection keeps them
                    ' until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Default Public ReadOnly Property Item(ByVal index As Integer) As spGenCashFXAvgCostRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row typed; an index
                    ' outside 0 to Count-1 throws from the Rows collection.
                    Return CType(Me.Rows(index), spGenCashFXAvgCostRow)
                End Get
            End Property

            ''' <summary>
            ''' The four typed events are raised only by the OnRow* overrides below, each after the
            ''' matching base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spGenCashFXAvgCostRowChanging As spGenCashFXAvgCostRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spGenCashFXAvgCostRowChanged As spGenCashFXAvgCostRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spGenCashFXAvgCostRowDeleting As spGenCashFXAvgCostRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spGenCashFXAvgCostRowDeleted As spGenCashFXAvgCostRowChangeEventHandler

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddspGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' Rows.Add raises the Changing and Changed notifications with the Add action, and
                ' it throws if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' cannot fail.
                Dim rowspGenCashFXAvgCostRow As spGenCashFXAvgCostRow = CType(Me.NewRow, spGenCashFXAvgCostRow)
                ' New Object(-1) {} is a zero-length array, which matches the row because
                ' InitClass adds no columns to this table.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenCashFXAvgCostRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenCashFXAvgCostRow)
                Return rowspGenCashFXAvgCostRow
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone obtains the new instance through CreateInstance, so the result can
                ' be cast to this type; InitVars then runs on the copy.
                Dim cln As spGenCashFXAvgCostDataTable = CType(MyBase.Clone, spGenCashFXAvgCostDataTable)
                cln.InitVars()
                Return cln
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this factory when it clones or copies the table, so copies
                ' keep the typed table class.
                Return New spGenCashFXAvgCostDataTable()
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                ' The new row is detached; it has a schema but is not in Rows until it is passed
                ' to AddspGenCashFXAvgCostRow.
                Return CType(Me.NewRow, spGenCashFXAvgCostRow)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the table creates comes from this hook, so every row in Rows is a
                ' spGenCashFXAvgCostRow.
                Return New spGenCashFXAvgCostRow(builder)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base, keeping it consistent with
                ' NewRowFromBuilder.
                Return GetType(spGenCashFXAvgCostRow)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so generic RowChanged subscribers see the change
                ' before typed ones. The hidden spGenCashFXAvgCostRowChangedEvent field is Nothing
                ' when no handler is attached, and checking it skips building the typed event
                ' arguments.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenCashFXAvgCostRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanged(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row, spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The Changing notification fires before the change is committed, so an exception
                ' thrown by a handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenCashFXAvgCostRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanging(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row, spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires the row is in the Deleted state, so a handler reading
                ' current values from it will throw.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleted(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row, spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, so a handler that needs
                ' the data should use this event rather than Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleting(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row, spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovespGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending delete is kept for a later update.
                Me.Rows.Remove(row)
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value must match the class name so that the table can be identified from
                ' its XML.
                attribute2.FixedValue = "spGenCashFXAvgCostDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' As above, a schema already in the set that compares equal byte for byte stops
                ' the dataset schema from being added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when no registered schema compared equal, so the set now holds the
                ' dataset schema for later calls to find.
                xs.Add(dsSchema)
                Return type
            End Function

        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(), _
         XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)

            ''' <summary>
            ''' The table name is fixed before InitClass runs within the BeginInit/EndInit bracket.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "spGetPortHoldingMatch"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Same copy rules as the spGenCashFXAvgCost constructor: CaseSensitive, Locale and
            ''' Namespace are copied only where they differ from the source's DataSet, and the
            ''' source must belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
                Me.TableName = table.TableName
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

            ''' <summary>
            ''' The base restores the serialized state first, and InitVars then runs on the restored
            ''' table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Each accessor returns the DataColumn reference held in its column field. That
            ''' reference can index rows, build filter expressions or bind controls without
            ''' repeating the column name as a string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            ''' <summary>
            ''' AdjUFV, CurUFV and ExtUFV are separate columns, and each is read through its own
            ''' accessor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AdjUFVColumn() As DataColumn
                Get
                    Return Me.columnAdjUFV
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CurUFVColumn() As DataColumn
                Get
                    Return Me.columnCurUFV
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ExtUFVColumn() As DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property

            ''' <summary>
            ''' DiffCheck is exposed the same way as the other columns, through the columnDiffCheck
            ''' field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DiffCheckColumn() As DataColumn
                Get
                    Return Me.columnDiffCheck
                End Get
            End Property

            ''' <summary>
            ''' The Ext-prefixed code columns sit beside the q-prefixed ones, so both sets of codes
            ''' can be read from one row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ExtFundCodeColumn() As DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ExtStockCodeColumn() As DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecDescColumn() As DataColumn
                Get
                    Return Me.columnSecDesc
                End Get
            End Property

            ''' <summary>
            ''' StockCurrency is the last column accessor before the table's event declaration.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, declared with the table's typed
            ''' row-change handler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler

        End Class

    End Class

End Namespace
