' Holds typed in-memory tables for the dsCALSAVOCompliance dataset: one table links fund codes to
' fund group codes, keyed by that pair, and the other lists fund groups by group code with a name.
' Both tables record a key-in date and a key-in user per row. Rows come from NewRow, which
' NewRowFromBuilder makes into the typed row class. They are filled through ItemArray in the
' column order set by InitClass and then added to Rows, where the key and null rules are checked.
' The column fields are set when the table is built and are bound again by name in InitVars after
' Clone or deserialization, so the column names in both places must match. GetTypedTableSchema
' describes a table for XML serialization and adds the dataset schema to the caller's schema set
' only if an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet

    Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)

        ''' <summary>
        ''' Raised from OnRowDeleted after the base table's own RowDeleted handling, with the row
        ''' already cast to the typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _Limit_FundGrpAssignCalsavoRowDeleted As _Limit_FundGrpAssignCalsavoRowChangeEventHandler

        ''' <summary>
        ''' The row should come from New_Limit_FundGrpAssignCalsavoRow on this same table. Rows.Add
        ''' throws if the row belongs to another table, if either key column is null, or if its key
        ''' pair is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Add_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Add_Limit_FundGrpAssignCalsavoRow(ByVal qFundGrpCode As String, ByVal qFundCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_FundGrpAssignCalsavoRow
            ' NewRow returns the typed row because NewRowFromBuilder is overridden, so this CType
            ' cannot fail for rows made by this table.
            Dim row_Limit_FundGrpAssignCalsavoRow As _Limit_FundGrpAssignCalsavoRow = CType(Me.NewRow, _Limit_FundGrpAssignCalsavoRow)
            ' The array order must match the column order built in InitClass: group code, fund
            ' code, key-in date, key-in user. Swapping the two codes would store a different key
            ' pair without any error.
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, qFundCode, KeyInDate, KeyInBy}
            row_Limit_FundGrpAssignCalsavoRow.ItemArray = columnValuesArray
            ' The unique key is checked here. Adding ("G1", "F1", date, "u") twice fails on the
            ' second call, but ("G1", "F2", ...) is accepted because only the pair must be unique.
            Me.Rows.Add(row_Limit_FundGrpAssignCalsavoRow)
            Return row_Limit_FundGrpAssignCalsavoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqFundGrpCodeqFundCode(ByVal qFundGrpCode As String, ByVal qFundCode As String) As _Limit_FundGrpAssignCalsavoRow
            ' Find searches the primary key that Constraint1 sets up, so the values must be given
            ' as group code first and fund code second. It returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode, qFundCode}), _Limit_FundGrpAssignCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then binds the typed column fields to the clone's own columns, so its
            ' column properties do not point into this table.
            Dim cln As _Limit_FundGrpAssignCalsavoDataTable = CType(MyBase.Clone, _Limit_FundGrpAssignCalsavoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base copy operations call this to get a new table, so they produce this typed class
            ' rather than a plain DataTable.
            Return New _Limit_FundGrpAssignCalsavoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            ' Each field is found by its column name. If a name is missing from the columns, the
            ' indexer returns Nothing and the matching column property also returns Nothing.
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            ' The order in which columns are added here sets the ItemArray order that
            ' Add_Limit_FundGrpAssignCalsavoRow relies on.
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this two-column unique constraint the primary key, which
            ' Rows.Find uses and which rejects repeated group and fund pairs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode, Me.columnqFundCode}, True))
            ' All four columns refuse null. The three string columns are capped at 15 characters,
            ' so assigning a 16-character code raises an error when the value is set.
            Me.columnqFundGrpCode.AllowDBNull = False
            Me.columnqFundGrpCode.MaxLength = 15
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            Me.columnKeyInBy.MaxLength = 15
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function New_Limit_FundGrpAssignCalsavoRow() As _Limit_FundGrpAssignCalsavoRow
            ' The row is detached. It is not in the table and not checked against constraints
            ' until it is passed to Add_Limit_FundGrpAssignCalsavoRow.
            Return CType(Me.NewRow, _Limit_FundGrpAssignCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow create the typed row, which the CType casts in the Add overloads
            ' and New_Limit_FundGrpAssignCalsavoRow rely on.
            Return New _Limit_FundGrpAssignCalsavoRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class this table works with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Limit_FundGrpAssignCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the plain RowChanged event first, so untyped listeners run
            ' before the typed event below.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowChangedEvent) Is Nothing) Then
                ' The cast holds because NewRowFromBuilder makes every row of this table a typed
                ' row.
                RaiseEvent _Limit_FundGrpAssignCalsavoRowChanged(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row, _Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so handlers of the typed Changing event see the
            ' row before the new values take effect.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowChanging(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row, _Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same pattern as OnRowChanged: base handling first, then the typed
            ' Deleted event for the same row and action.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleted(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row, _Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, then the typed Deleting event, before the row is marked
            ' deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleting(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row, _Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Remove_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once, unlike calling Delete on
            ' the row, which leaves it in the table in the Deleted state for change tracking.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned here describes one table for XML serialization, while the
            ' full dataset schema goes into the schema set xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            ' Allows any number of elements, including none, from the XML Schema namespace, which
            ' lets an inline schema come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the diffgram namespace, which is where the table
            ' rows are carried.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and table type name let the receiving side tie the payload back
            ' to dsCALSAVOCompliance and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_FundGrpAssignCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the schema that is either found already in xs or added to it below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An identical copy of the dataset schema may already be in the set from another typed
            ' table of dsCALSAVOCompliance. It is only looked for when the target namespace is
            ' present; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds this dataset's schema as bytes, and s2 is reused for each candidate
                ' schema in the set so the two can be compared byte by byte.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate before the next one is
                        ' written into the same stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' This loop stops at the end of s1 or just after the first byte that
                            ' differs. For two 100-byte schemas that first differ at byte 40,
                            ' s1.Position ends at 40, not 100, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in xs and it is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams, including when the function returns
                    ' early from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or none of them match byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class _Limit_FundGrpCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpCalsavoRow)

        ''' <summary>
        ''' These column fields are set by InitClass when the table is built and are bound again by
        ''' name in InitVars. The column properties below return them.
        ''' </summary>
        Private columnqFundGrpCode As Global.System.Data.DataColumn

        Private columnFundGrpName As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "_Limit_FundGrpCalsavo"
            ' InitClass runs between BeginInit and EndInit, so the column and constraint setup is
            ' applied as one initialization of the table.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table. Case sensitivity, locale and
        ''' namespace are copied only when they differ from the owning dataset, so matching settings
        ''' are left to the dataset. The table must belong to a dataset, because table.DataSet is
        ''' read without a null check. No columns are copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, and InitVars then
            ' binds the typed fields to them by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qFundGrpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundGrpCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FundGrpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundGrpName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        ''' <summary>
        ''' Returns the same value as Rows.Count. Browsable(False) hides it from designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpCalsavoRow
            Get
                ' Valid indexes run from 0 to Count - 1. Any other index makes the Rows indexer
                ' throw.
                Return CType(Me.Rows(index), _Limit_FundGrpCalsavoRow)
            End Get
        End Property

        ''' <summary>
        ''' These four typed events match the ones on the assignment table and are meant to be
        ''' raised by overrides of the base row-change handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _Limit_FundGrpCalsavoRowChanging As _Limit_FundGrpCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _Limit_FundGrpCalsavoRowChanged As _Limit_FundGrpCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _Limit_FundGrpCalsavoRowDeleting As _Limit_FundGrpCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event _Limit_FundGrpCalsavoRowDeleted As _Limit_FundGrpCalsavoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Add_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Add_Limit_FundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_FundGrpCalsavoRow
            Dim row_Limit_FundGrpCalsavoRow As _Limit_FundGrpCalsavoRow = CType(Me.NewRow, _Limit_FundGrpCalsavoRow)
            ' The array order must match this table's column order: group code, name, key-in date,
            ' key-in user.
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, KeyInDate, KeyInBy}
            row_Limit_FundGrpCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_FundGrpCalsavoRow)
            Return row_Limit_FundGrpCalsavoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As _Limit_FundGrpCalsavoRow
            ' The primary key here is the group code alone, so the array holds one value. Find
            ' returns Nothing when no group has that code.
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode}), _Limit_FundGrpCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Binds the clone's column fields to its own columns, for the same reason as in the
            ' assignment table's Clone.
            Dim cln As _Limit_FundGrpCalsavoDataTable = CType(MyBase.Clone, _Limit_FundGrpCalsavoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base copy operations build this typed table instead of a plain DataTable.
            Return New _Limit_FundGrpCalsavoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            ' Lookups are by column name, so renaming a column in one place but not the other
            ' leaves that field set to Nothing.
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnFundGrpName = MyBase.Columns("FundGrpName")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

    End Class

End Class
End Namespace
