' Supplies XML-schema and typed row access for two tables nested in the DsProAgyBo dataset. For
' Lod_TranUploadDataTable, GetTypedTableSchema describes the table to XML serialization and adds
' the dataset's schema to the caller's schema set unless a copy that compares equal is already
' there. pvGetLodTranUploadPaidStatusDataTable keeps one private field per column, bound by column
' name in InitVars, and its typed accessors, add helpers and lookup all work through those fields
' or the base Rows collection. Any path that gives the table a fresh column collection, such as
' deserialization or Clone, must call InitVars afterwards, or the fields stay Nothing or keep
' pointing at columns the table no longer owns.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits DataSet

    Partial Public Class Lod_TranUploadDataTable
        Inherits TypedTableBase(Of Lod_TranUploadRow)

        ''' <summary>
        ''' Called through the XmlSchemaProvider mechanism when this table type is serialized on its
        ''' own. It returns a complex type made of a wildcard sequence plus two fixed attributes,
        ''' and as a side effect makes sure the dataset's schema is present in xs. The returned type
        ''' is the same object whether the schema was added or already found, so callers see no
        ''' difference between the two outcomes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema; no data is loaded into it.
            Dim ds As DsProAgyBo = New DsProAgyBo()
            ' The first wildcard admits any number of XML Schema elements, from zero up to
            ' Decimal.MaxValue, which stands for unbounded. Lax processing validates them only
            ' where a matching declaration is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one diffgram element. MaxOccurs is left at its default
            ' of 1, so a payload needs exactly one diffgram after the optional schema elements.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute ties the type to the dataset's namespace, so a
            ' reader can match the payload to the right dataset schema.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed "tableTypeName" attribute names the table type, telling a reader which
            ' table class the payload belongs to.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Lod_TranUploadDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is fetched before the membership check because its
            ' TargetNamespace is the key used for the lookup in xs.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema set may already hold schemas for this namespace, for example when several
            ' tables of the same dataset are serialized together. Adding the same schema again
            ' could clash, so existing entries are compared first.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As New MemoryStream
                Dim s2 As New MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1; each candidate in the set is
                    ' then serialized into s2 and compared against these bytes.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates;
                    ' schemas for other namespaces in xs are never examined.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' Truncating s2 before each write reuses the one buffer, so bytes from a
                        ' longer earlier candidate cannot trail behind a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading a byte. For
                        ' example, a 1,200-byte s1 against a 1,180-byte s2 moves straight on to
                        ' the next schema. Equal lengths also mean s2 cannot run out before s1 in
                        ' the loop below.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their ends after writing, so they are rewound
                            ' before comparing.
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads one byte from each stream per pass and stops at the first pair
                            ' that differs or when s1 has no bytes left. The loop body is empty
                            ' because ReadByte in the condition does all the work.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match, and the method returns
                            ' at once without adding a second copy to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The streams are created before the Try, so both are always set here; Close
                    ' releases them whether the method returned early, ran out of candidates or
                    ' threw while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate compared equal; the
            ' dataset schema is then added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class pvGetLodTranUploadPaidStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvGetLodTranUploadPaidStatusRow)

        ''' <summary>
        ''' Cached references to this table's columns, one field per column. InitVars fills them by
        ''' column name; until it runs, and for any name the collection lacks, they hold Nothing.
        ''' </summary>
        Private columnPaidStatus As Global.System.Data.DataColumn

        Private columnqEventTrxID As Global.System.Data.DataColumn

        Private columnLodID As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnAccPolicyNo As Global.System.Data.DataColumn

        Private columnCommissionAmount As Global.System.Data.DataColumn

        Private columnClientName As Global.System.Data.DataColumn

        Private columnqAgentCode As Global.System.Data.DataColumn

        Private columnCovenantCode As Global.System.Data.DataColumn

        Private columnEffectiveDate As Global.System.Data.DataColumn

        Private columnMatchDate As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnUploadFileName As Global.System.Data.DataColumn

        Private columnSubProductID As Global.System.Data.DataColumn

        Private columnRematch As Global.System.Data.DataColumn

        Private columnContributionAmount As Global.System.Data.DataColumn

        Private columnRecordType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the table is in its initializing state
            ' while its structure is set up and leaves it once EndInit runs.
            MyBase.New()
            Me.TableName = "pvGetLodTranUploadPaidStatus"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from another table without copying its columns or rows.
            ' It reads table.DataSet, so the source table must belong to a dataset.
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value. When they match, this table keeps its own value instead of taking
            ' an explicit copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, with no comparison
            ' against the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the table, columns included, from the serialized data,
            ' but the cached column fields are not filled by it, so InitVars binds them to the
            ' restored columns.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PaidStatusColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other column properties, this returns the cached field, so it reflects
                ' the latest InitVars call and is Nothing if that call found no column of this
                ' name.
                Return Me.columnPaidStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLodID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AccPolicyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccPolicyNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CommissionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDate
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
        Public ReadOnly Property UploadFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadFileName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SubProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubProductID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RematchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRematch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ContributionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked deleted that have not yet been
                ' removed by AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvGetLodTranUploadPaidStatusRow
            Get
                ' Looks up by position in Rows; an index outside the range throws, and the cast
                ' throws if the row is not of the typed row class.
                Return CType(Me.Rows(index), pvGetLodTranUploadPaidStatusRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event pvGetLodTranUploadPaidStatusRowChanging As pvGetLodTranUploadPaidStatusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event pvGetLodTranUploadPaidStatusRowChanged As pvGetLodTranUploadPaidStatusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event pvGetLodTranUploadPaidStatusRowDeleting As pvGetLodTranUploadPaidStatusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event pvGetLodTranUploadPaidStatusRowDeleted As pvGetLodTranUploadPaidStatusRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddpvGetLodTranUploadPaidStatusRow(ByVal row As pvGetLodTranUploadPaidStatusRow)
            ' Adds an existing typed row. It must have been created by this table, for example
            ' with NewRow, or Rows.Add rejects it.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddpvGetLodTranUploadPaidStatusRow( _
                        ByVal PaidStatus As String, _
                        ByVal qEventTrxID As String, _
                        ByVal qStockCode As String, _
                        ByVal AccPolicyNo As String, _
                        ByVal CommissionAmount As Decimal, _
                        ByVal ClientName As String, _
                        ByVal qAgentCode As String, _
                        ByVal CovenantCode As String, _
                        ByVal EffectiveDate As Date, _
                        ByVal MatchDate As Date, _
                        ByVal qFundCode As String, _
                        ByVal Status As String, _
                        ByVal KeyInBy As String, _
                        ByVal KeyInDate As Date, _
                        ByVal UploadFileName As String, _
                        ByVal SubProductID As String, _
                        ByVal Rematch As Boolean, _
                        ByVal ContributionAmount As Decimal, _
                        ByVal RecordType As String) As pvGetLodTranUploadPaidStatusRow
            ' NewRow is cast to the typed row class, which depends on the table creating rows of
            ' that class.
            Dim rowpvGetLodTranUploadPaidStatusRow As pvGetLodTranUploadPaidStatusRow = CType(Me.NewRow, pvGetLodTranUploadPaidStatusRow)
            ' Values are given by position, in the same order as the column fields and InitVars,
            ' with LodID in the third slot. LodID takes no parameter; Nothing there leaves that
            ' column at the value it gets on its own, such as a default or generated value.
            Dim columnValuesArray() As Object = New Object() {PaidStatus, qEventTrxID, Nothing, qStockCode, AccPolicyNo, CommissionAmount, ClientName, qAgentCode, CovenantCode, EffectiveDate, MatchDate, qFundCode, Status, KeyInBy, KeyInDate, UploadFileName, SubProductID, Rematch, ContributionAmount, RecordType}
            ' Assigning ItemArray sets every column in one step, so any value that breaks a column
            ' constraint makes the assignment throw before the row reaches the table.
            rowpvGetLodTranUploadPaidStatusRow.ItemArray = columnValuesArray
            ' The row is added only after all values are set, so a failed ItemArray assignment
            ' leaves the table unchanged.
            Me.Rows.Add(rowpvGetLodTranUploadPaidStatusRow)
            Return rowpvGetLodTranUploadPaidStatusRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByLodID(ByVal LodID As Long) As pvGetLodTranUploadPaidStatusRow
            ' Rows.Find searches by the table's primary key, so the key must be the single LodID
            ' column. It returns Nothing when no row has that LodID and throws if the table has no
            ' primary key.
            Return CType(Me.Rows.Find(New Object() {LodID}), pvGetLodTranUploadPaidStatusRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the table's structure into a new instance obtained from
            ' CreateInstance, but the clone's column fields are not updated along with it.
            Dim cln As pvGetLodTranUploadPaidStatusDataTable = CType(MyBase.Clone, pvGetLodTranUploadPaidStatusDataTable)
            ' Rebinding here points the clone's fields at the clone's own columns; without it they
            ' could stay Nothing or refer to columns the clone does not own.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns the typed class so that base operations which make a new table, such as
            ' Clone, yield this type rather than a plain DataTable.
            Return New pvGetLodTranUploadPaidStatusDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnPaidStatus = MyBase.Columns("PaidStatus")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            ' LodID is the column FindByLodID searches on and the one
            ' AddpvGetLodTranUploadPaidStatusRow leaves without a value of its own.
            Me.columnLodID = MyBase.Columns("LodID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnAccPolicyNo = MyBase.Columns("AccPolicyNo")
            Me.columnCommissionAmount = MyBase.Columns("CommissionAmount")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnCovenantCode = MyBase.Columns("CovenantCode")
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnMatchDate = MyBase.Columns("MatchDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnUploadFileName = MyBase.Columns("UploadFileName")
            Me.columnSubProductID = MyBase.Columns("SubProductID")
            Me.columnRematch = MyBase.Columns("Rematch")
            Me.columnContributionAmount = MyBase.Columns("ContributionAmount")
            ' RecordType is the last of the twenty column fields bound here, matching the last
            ' slot of the value array in AddpvGetLodTranUploadPaidStatusRow.
            Me.columnRecordType = MyBase.Columns("RecordType")
        End Sub

    End Class

End Class
End Namespace
