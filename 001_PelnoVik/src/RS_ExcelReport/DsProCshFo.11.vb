' Defines a typed DataSet with two strongly typed tables. The first table holds one row per
' qFundCode, with BufferPercentage, BufferAbsolute, KeyInDate and KeyInBy. InitClass builds its
' columns once and caches them in fields, and InitVars re-binds those fields by name whenever the
' columns already exist, as after Clone or deserialization. Base row-change notifications are
' re-raised as typed events, and GetTypedTableSchema supplies the XML schema used when the table
' is serialized. The second table follows the same construction pattern with five other columns
' and its own typed events.
Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet

#Region "FoCshBufferSettingCalsavoDataTable"
    ''' <summary>
    ''' XmlSchemaProvider points XmlSerializer at the shared GetTypedTableSchema method for this
    ''' type's schema. TypedTableBase lets callers enumerate the rows as
    ''' FoCshBufferSettingCalsavoRow without casting.
    ''' </summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class FoCshBufferSettingCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshBufferSettingCalsavoRow)

        ''' <summary>
        ''' The column fields are set in two ways. InitClass creates and assigns them on normal
        ''' construction, and InitVars looks them up by name when the base has already built the
        ''' columns. If neither has run, the matching ...Column property returns Nothing.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnBufferPercentage As Global.System.Data.DataColumn

        Private columnBufferAbsolute As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' TableName is what the owning DataSet and XML output use to identify this table.
            Me.TableName = "FoCshBufferSettingCalsavo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so an inherited value stays inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "en-US" on the table against
            ' "th-TH" on the DataSet differ, so the table's locale is copied.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BufferPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBufferPercentage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property BufferAbsoluteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBufferAbsolute
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count. Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Relies on NewRowFromBuilder, which ensures every row of this table is the typed row, so
        ''' the cast cannot fail. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshBufferSettingCalsavoRow
            Get
                Return CType(Me.Rows(index), FoCshBufferSettingCalsavoRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events are raised by the OnRow* overrides below, after the base DataTable has
        ''' raised its own untyped event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event FoCshBufferSettingCalsavoRowChanging As FoCshBufferSettingCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event FoCshBufferSettingCalsavoRowChanged As FoCshBufferSettingCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event FoCshBufferSettingCalsavoRowDeleting As FoCshBufferSettingCalsavoRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event FoCshBufferSettingCalsavoRowDeleted As FoCshBufferSettingCalsavoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddFoCshBufferSettingCalsavoRow(ByVal qFundCode As String, ByVal BufferPercentage As Double, ByVal BufferAbsolute As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshBufferSettingCalsavoRow
            Dim rowFoCshBufferSettingCalsavoRow As FoCshBufferSettingCalsavoRow = CType(Me.NewRow, FoCshBufferSettingCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, BufferPercentage, BufferAbsolute, KeyInDate, KeyInBy}
            rowFoCshBufferSettingCalsavoRow.ItemArray = columnValuesArray
            ' The new row is returned already attached, so callers can keep editing it in place.
            Me.Rows.Add(rowFoCshBufferSettingCalsavoRow)
            Return rowFoCshBufferSettingCalsavoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByqFundCode(ByVal qFundCode As String) As FoCshBufferSettingCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}), FoCshBufferSettingCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoCshBufferSettingCalsavoDataTable = CType(MyBase.Clone, FoCshBufferSettingCalsavoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoCshBufferSettingCalsavoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBufferPercentage = MyBase.Columns("BufferPercentage")
            Me.columnBufferAbsolute = MyBase.Columns("BufferAbsolute")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnBufferPercentage = New Global.System.Data.DataColumn("BufferPercentage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBufferPercentage)
            Me.columnBufferAbsolute = New Global.System.Data.DataColumn("BufferAbsolute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBufferAbsolute)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes this unique constraint the table's primary key.
            ' FindByqFundCode's Rows.Find needs that key, and without it Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, True))
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.Unique = True
            ' Limits qFundCode strings to 15 characters. Setting a 16-character value throws.
            Me.columnqFundCode.MaxLength = 15
            ' Every column is mandatory, so a row left with DBNull in any of them fails the
            ' not-null check on add or end-edit.
            Me.columnBufferPercentage.AllowDBNull = False
            Me.columnBufferAbsolute.AllowDBNull = False
            Me.columnKeyInDate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            ' Limits KeyInBy strings to 50 characters.
            Me.columnKeyInBy.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewFoCshBufferSettingCalsavoRow() As FoCshBufferSettingCalsavoRow
            Return CType(Me.NewRow, FoCshBufferSettingCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoCshBufferSettingCalsavoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoCshBufferSettingCalsavoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowChanged(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row, FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowChanging(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row, FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowDeleted(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row, FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshBufferSettingCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshBufferSettingCalsavoRowDeleting(Me, New FoCshBufferSettingCalsavoRowChangeEvent(CType(e.Row, FoCshBufferSettingCalsavoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveFoCshBufferSettingCalsavoRow(ByVal row As FoCshBufferSettingCalsavoRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProCshFo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs serves as "unbounded" for the first wildcard.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCshBufferSettingCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checks for a schema already registered under the dataset's target namespace. Each
            ' candidate is written to s2 and compared byte by byte with the dataset schema in s1.
            ' When a comparison reaches the end of s1, the type is returned without adding
            ' anything.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate, so leftover bytes from the previous
                        ' schema cannot affect the length check or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are skipped without reading any bytes. For
                        ' example, an existing schema of 1180 bytes against s1 of 1200 bytes goes
                        ' straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per iteration. The loop stops at the
                            ' first unequal pair or when s1 is exhausted, and only the second
                            ' outcome counts as a match below.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs on every path, including the early Return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or when no candidate matched,
            ' and the dataset schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

#End Region

#Region "sp_GenCashProjectionSummaryTotalSumSameDateDataTable"
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummaryTotalSumSameDateRow)

            ''' <summary>
            ''' Cached references to this table's five columns, handed out by the FundNameColumn
            ''' through TotalSumColumn properties below.
            ''' </summary>
            Private columnFundName As Global.System.Data.DataColumn

            Private columnqFundCode As Global.System.Data.DataColumn

            Private columnStockCurrency As Global.System.Data.DataColumn

            Private columnSetDate As Global.System.Data.DataColumn

            Private columnTotalSum As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_GenCashProjectionSummaryTotalSumSameDate"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalSumColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSum
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummaryTotalSumSameDateRow
                Get
                    Return CType(Me.Rows(index), sp_GenCashProjectionSummaryTotalSumSameDateRow)
                End Get
            End Property

            ''' <summary>
            ''' Typed counterparts of the base row events for this table, mirroring the four events
            ''' on the first table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowChanging As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowChanged As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowDeleting As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event sp_GenCashProjectionSummaryTotalSumSameDateRowDeleted As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler

        End Class

#End Region
    End Class
End Namespace
