' Part of a typed DataSet: the row-handling members of the spUpdateMstByEventID table, and a full
' two-column table class that holds a string fund code and a decimal NAV. Each table creates its
' rows through NewRowFromBuilder, so NewRow, the typed New and Add row methods, and the event
' overrides can cast rows to the typed row class. Row changes pass through the overridden On
' handlers, which run the base behaviour first and then raise a typed event only when a handler is
' attached. InitClass builds the column fields when a table is constructed, and InitVars rebinds
' them after deserialization or cloning. Option Strict is off, so implicit narrowing conversions
' compile in this file.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml.Schema

Namespace RS_ExcelReport

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class spUpdateMstByEventIDDataTable
            Inherits TypedTableBase(Of spUpdateMstByEventIDRow)

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
                ' The cast succeeds because NewRow gets its row from NewRowFromBuilder below. The
                ' returned row is detached and only joins the table when it is added to Rows.
                Return DirectCast(Me.NewRow, spUpdateMstByEventIDRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a new row, so every row in this table is
                ' a spUpdateMstByEventIDRow. The typed casts in the other members depend on that.
                Return New spUpdateMstByEventIDRow(builder)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class this table holds.
                Return GetType(spUpdateMstByEventIDRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so the table's own untyped RowChanged handlers see the
                ' change before the typed event does.
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate of the event is Nothing while no handler is
                ' attached. In that case no typed event-args object is built.
                If (Not (Me.spUpdateMstByEventIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowChanged(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row, spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws here, in the base or in the typed event, stops the pending
                ' change, because both run before the row is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.spUpdateMstByEventIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowChanging(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row, spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the row is marked deleted. The row object is still passed on, but
                ' it now holds Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUpdateMstByEventIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowDeleted(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row, spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before deletion, so typed Deleting handlers can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUpdateMstByEventIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUpdateMstByEventIDRowDeleting(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row, spUpdateMstByEventIDRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovespUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
                ' Rows.Remove takes the row out of the collection at once, unlike row.Delete,
                ' which only marks it. No deleted row stays behind for a later update to pick up.
                Me.Rows.Remove(row)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that XmlSchemaProviderAttribute asks for when the
                ' table is serialized. It also makes sure the whole DataSet schema is registered
                ' in xs.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance, created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of XML Schema elements, including none, so
                ' an inline schema may precede the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace.
                ' That element carries the row data with its change state.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes are fixed values. The namespace attribute takes the DataSet's
                ' namespace, and tableTypeName names the typed table class used when reading.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUpdateMstByEventIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is added to xs only if no equal schema for this target namespace is
                ' already present. Adding the same DataSet schema twice for two tables would
                ' clash.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema once. s2 is reused for each candidate
                    ' schema and is cleared by SetLength(0) before each write.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas(ns) can hold several schemas for one namespace, so each one
                        ' is compared in turn.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check filters candidates before any byte is read. For
                            ' example, 1200 bytes against 1180 bytes is skipped at once, while
                            ' 1200 against 1200 goes on to the byte comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, because writing left their positions
                                ' at the end.
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads one byte from each stream per step. It stops at the first
                                ' pair that differs, or when s1 is used up.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 counts as a match. The schema is then
                                ' already in xs and the type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched. The
                ' DataSet schema is then registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)

            ''' <summary>
            ''' Bound by InitClass at construction and by InitVars after deserialization or cloning.
            ''' Between those points it may be Nothing.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn

            Private columnNAV As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and constraints are set
                ' up as one initialization step.
                MyBase.New()
                Me.TableName = "pLorvoVexNavTwrrHst_BloombergAIM"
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
                ' Locales are compared through their string names, not as object references, so
                ' two equal culture objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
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
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then finds them by name and stores them in the column fields, which nothing else
                ' does on this path.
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
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this
                    ' may be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHst_BloombergAIMRow
                Get
                    ' Indexing goes straight to Rows, so an index outside 0 to Count minus 1
                    ' throws there.
                    Return CType(Me.Rows(index), pLorvoVexNavTwrrHst_BloombergAIMRow)
                End Get
            End Property

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanging As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanged As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleting As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleted As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
                ' Adding a row that already belongs to a table throws in Rows.Add. Adding a row
                ' with a null column fails the non-null constraints set in InitClass.
                Me.Rows.Add(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal qFundCode As String, ByVal NAV As Decimal) As pLorvoVexNavTwrrHst_BloombergAIMRow
                ' The new row comes from NewRowFromBuilder, so the cast succeeds. Setting
                ' ItemArray checks each value against its column before the row is added.
                Dim rowpLorvoVexNavTwrrHst_BloombergAIMRow As pLorvoVexNavTwrrHst_BloombergAIMRow = CType(Me.NewRow, pLorvoVexNavTwrrHst_BloombergAIMRow)
                ' For example, Add("FUND01", 101.25D) gives qFundCode "FUND01" and NAV 101.25. A
                ' code longer than 15 characters is rejected when ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qFundCode, NAV}
                rowpLorvoVexNavTwrrHst_BloombergAIMRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexNavTwrrHst_BloombergAIMRow)
                Return rowpLorvoVexNavTwrrHst_BloombergAIMRow
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows. InitVars then points the clone's
                ' column fields at the clone's own columns, so its accessors never return this
                ' table's columns.
                Dim cln As pLorvoVexNavTwrrHst_BloombergAIMDataTable = CType(MyBase.Clone, pLorvoVexNavTwrrHst_BloombergAIMDataTable)
                cln.InitVars()
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this when it needs a fresh empty table of the same
                ' type, for example while cloning or copying. The parameterless constructor gives
                ' it the columns from InitClass.
                Return New pLorvoVexNavTwrrHst_BloombergAIMDataTable()
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnNAV = MyBase.Columns("NAV")
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' Column order is qFundCode, then NAV. The ItemArray built in
                ' AddpLorvoVexNavTwrrHst_BloombergAIMRow depends on this order.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns are added before their constraints are set. AllowDBNull and MaxLength
                ' apply to a column object whether or not it is already in the table.
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                ' With AllowDBNull set to False on both columns, adding a row that has a null in
                ' either column throws. A new row must have both values set before it is added.
                Me.columnqFundCode.AllowDBNull = False
                ' A qFundCode of 16 or more characters is rejected when it is assigned, not when
                ' it is saved. MaxLength 15 accepts "ABCDEFGHIJKLMNO" and rejects that string plus
                ' one more character.
                Me.columnqFundCode.MaxLength = 15
                Me.columnNAV.AllowDBNull = False
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewpLorvoVexNavTwrrHst_BloombergAIMRow() As pLorvoVexNavTwrrHst_BloombergAIMRow
                ' The row is detached. It gets both values from its typed properties and must then
                ' be passed to the single-argument Add overload.
                Return CType(Me.NewRow, pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the base class creates goes through here. This is why the casts in
                ' Item, the Add overloads and the event overrides hold.
                Return New pLorvoVexNavTwrrHst_BloombergAIMRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, then the typed Changed event, which fires only if
                ' at least one handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanged(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row, pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a Changing handler cancels the change before it is
                ' applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanging(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row, pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed here is already in Deleted state, so reading its current values
                ' throws. Handlers must ask for the Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleted(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row, pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row still has its current values, so handlers can inspect it
                ' before deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleting(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row, pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovepLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
                ' Removes the row at once. The same row can then be added again or added to
                ' another table of this type.
                Me.Rows.Remove(row)
            End Sub

        End Class

    End Class

End Namespace
