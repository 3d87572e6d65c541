' Defines typed DataTables inside the dsCALSAVOCompliance DataSet: one holds approval limits keyed
' by user, compliance asset class and company, and the other holds fund-group limit types. In the
' approval-limit table, InitClass creates the seven columns, marks all of them as non-null and
' makes the three key columns the primary key. InitVars re-reads those same columns by name into
' the typed fields after Clone, so the typed properties work on the copy. Rows are made through
' NewRowFromBuilder, so every row can be cast to the typed row class. The OnRow* overrides pass
' each base row event on as a typed event. GetTypedTableSchema supplies the XML schema type used
' when the table is serialized and registers the DataSet schema in the caller's schema set only
' when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.IdentityModel.Claims
Imports System.Xml.Serialization
Imports System.Collections.Generic
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet

    Partial Public Class _Limit_ApprovalLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_ApprovalLimitCalsavoRow)

        ''' <summary>
        ''' Adds a row that was already built, normally from New_Limit_ApprovalLimitCalsavoRow.
        ''' Rows.Add rejects a row that belongs to another table or is already in this one. The
        ''' constraints are checked here: a duplicate (qUserID, ComplianceAssetClass, qCompanyID)
        ''' raises a ConstraintException, and a column still null raises a NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Add_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it so the caller can keep a
        ''' reference. The parameter order must match the column order that InitClass creates,
        ''' because the values are assigned by position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Add_Limit_ApprovalLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String, ByVal ApprovalLimit As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_ApprovalLimitCalsavoRow
            Dim row_Limit_ApprovalLimitCalsavoRow As _Limit_ApprovalLimitCalsavoRow = CType(Me.NewRow, _Limit_ApprovalLimitCalsavoRow)
            ' The array positions map to the columns in the order InitClass adds them: 0 qUserID,
            ' 1 ComplianceAssetClass, 2 qCompanyID, 3 ApprovalLimit, 4 ActiveFlag, 5 KeyInDate, 6
            ' KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, qCompanyID, ApprovalLimit, ActiveFlag, KeyInDate, KeyInBy}
            ' The values are set while the row is still detached. A string longer than its
            ' column's MaxLength, such as a six-character qCompanyID, is rejected here before the
            ' row ever reaches the table.
            row_Limit_ApprovalLimitCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_ApprovalLimitCalsavoRow)
            Return row_Limit_ApprovalLimitCalsavoRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqUserIDComplianceAssetClassqCompanyID(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal qCompanyID As String) As _Limit_ApprovalLimitCalsavoRow
            ' Rows.Find searches on the primary key set by the UniqueConstraint in InitClass, and
            ' the key values must be given in that same order. It returns Nothing when no row
            ' matches. Whether string matching ignores case follows the table's CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, qCompanyID}), _Limit_ApprovalLimitCalsavoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' The base Clone gets a new instance from CreateInstance and copies only the schema.
            ' The typed column fields of that new instance are still Nothing until InitVars binds
            ' them to the copied columns.
            Dim cln As _Limit_ApprovalLimitCalsavoDataTable = CType(MyBase.Clone, _Limit_ApprovalLimitCalsavoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy call this, so their result is this typed class and not a plain
            ' DataTable.
            Return New _Limit_ApprovalLimitCalsavoDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            ' Looks up the existing columns by name and does not create any. If a column with that
            ' exact name is absent, the field stays Nothing and the matching typed property
            ' returns Nothing.
            Me.columnqUserID = MyBase.Columns("qUserID")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnApprovalLimit = MyBase.Columns("ApprovalLimit")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            ' The order in which columns are added here sets their ordinal positions, and the
            ' ItemArray in the value-taking Add overload relies on that order.
            Me.columnqUserID = New DataColumn("qUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUserID)
            Me.columnComplianceAssetClass = New DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            Me.columnApprovalLimit = New DataColumn("ApprovalLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalLimit)
            Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this unique constraint the table's primary key, which Find
            ' depends on. Example: adding a second row with the same three key values, say ("u1",
            ' "A", "C1"), throws a ConstraintException even when its other columns differ.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnqCompanyID}, True))
            Me.columnqUserID.AllowDBNull = False
            Me.columnqUserID.MaxLength = 50
            Me.columnComplianceAssetClass.AllowDBNull = False
            Me.columnComplianceAssetClass.MaxLength = 10
            Me.columnqCompanyID.AllowDBNull = False
            Me.columnqCompanyID.MaxLength = 5
            ' None of the non-key columns has a default value either, so a row from
            ' New_Limit_ApprovalLimitCalsavoRow must have every column set before it is added.
            Me.columnApprovalLimit.AllowDBNull = False
            Me.columnActiveFlag.AllowDBNull = False
            Me.columnKeyInDate.AllowDBNull = False
            Me.columnKeyInBy.AllowDBNull = False
            Me.columnKeyInBy.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. Filling it does not change the table
        ''' until the row is passed to Add_Limit_ApprovalLimitCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function New_Limit_ApprovalLimitCalsavoRow() As _Limit_ApprovalLimitCalsavoRow
            Return CType(Me.NewRow, _Limit_ApprovalLimitCalsavoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow goes through this method, which is why rows from this table can be cast to
            ' _Limit_ApprovalLimitCalsavoRow.
            Return New _Limit_ApprovalLimitCalsavoRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table uses, so it builds typed row arrays
        ''' (for example, from Select) of that class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_Limit_ApprovalLimitCalsavoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the ordinary RowChanged event first, and then the typed event
            ' is raised. The null check skips creating the typed event arguments when no handler
            ' is attached. The cast cannot fail because every row in this table comes from
            ' NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_ApprovalLimitCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_ApprovalLimitCalsavoRowChanged(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row, _Limit_ApprovalLimitCalsavoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, with the base RowChanging event raised first,
            ' so a handler sees the proposed values.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_ApprovalLimitCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_ApprovalLimitCalsavoRowChanging(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row, _Limit_ApprovalLimitCalsavoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' At this point the row is in the Deleted state. A handler that reads its column
            ' values must ask for DataRowVersion.Original, because reading the current version
            ' throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_ApprovalLimitCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleted(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row, _Limit_ApprovalLimitCalsavoRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_ApprovalLimitCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_ApprovalLimitCalsavoRowDeleting(Me, New _Limit_ApprovalLimitCalsavoRowChangeEvent(CType(e.Row, _Limit_ApprovalLimitCalsavoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted.
        ''' After removal, no deleted row is left for a data adapter to send as a delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Remove_Limit_ApprovalLimitCalsavoRow(ByVal row As _Limit_ApprovalLimitCalsavoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on the table class. It describes the serialized
        ''' table as a sequence of any XSD-namespace elements followed by one diffgram element, plus
        ''' fixed attributes that name the DataSet namespace and the table type. It also makes sure
        ''' the DataSet schema is present in the caller's set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded XSD-namespace elements carry the inline schema, and the diffgram
            ' element that follows must appear at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed attribute values let the reader match the XML to this DataSet's namespace
            ' and to this table type by name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_ApprovalLimitCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Several tables of the same DataSet can ask for their schema into one set. Before the
            ' DataSet schema is added, each schema already registered under the same target
            ' namespace is compared with it byte for byte, so an identical copy is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' The buffer is reset for each candidate so that bytes from the previous
                        ' schema do not remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate whose serialized length differs cannot be the same schema,
                        ' so the byte loop runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' The loop reads one byte from each stream per step and stops at the
                            ' first unequal pair or when s1 is exhausted. Reaching the end of s1
                            ' is then treated as a match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in the set, so the type is returned
                                ' without adding dsSchema. The Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs on every exit path, including the early Return above and any exception
                    ' raised while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was not yet in the set or no registered schema matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class _Limit_FundGrpLimitTypeDataTable
        Inherits TypedTableBase(Of _Limit_FundGrpLimitTypeRow)

        ''' <summary>
        ''' Each of these fields holds the DataColumn returned by the like-named read-only property
        ''' below. Until the fields are assigned, those properties return Nothing.
        ''' </summary>
        Private columnqFundGrpCode As DataColumn

        Private columnLimitType As DataColumn

        Private columnLimit_MAX As DataColumn

        Private columnLimit_MIN As DataColumn

        Private columnThresHold As DataColumn

        Private columnValueField As DataColumn

        Private columnDenominator As DataColumn

        Private columnDenoUDV As DataColumn

        Private columnActiveFlag As DataColumn

        Private columnNonStandardFlag As DataColumn

        Private columnLimitClass As DataColumn

        Private columnqEcoViewCode As DataColumn

        Private columnKeyInDate As DataColumn

        Private columnKeyInBy As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the DataTable defers setting up its
            ' constraints and expressions until the whole schema is in place.
            MyBase.New()
            ' This name is what the DataSet and its XML use to identify the table.
            Me.TableName = "_Limit_FundGrpLimitType"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table, not its columns or rows.
            ' The source table must belong to a DataSet, because table.DataSet is read without a
            ' null check.
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Otherwise the new table keeps the value it would get from a
            ' containing DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their culture names from ToString, not by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the typed column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
            Get
                Return Me.columnqFundGrpCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LimitTypeColumn() As DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Limit_MAXColumn() As DataColumn
            Get
                Return Me.columnLimit_MAX
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Limit_MINColumn() As DataColumn
            Get
                Return Me.columnLimit_MIN
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ThresHoldColumn() As DataColumn
            Get
                Return Me.columnThresHold
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ValueFieldColumn() As DataColumn
            Get
                Return Me.columnValueField
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DenominatorColumn() As DataColumn
            Get
                Return Me.columnDenominator
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DenoUDVColumn() As DataColumn
            Get
                Return Me.columnDenoUDV
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ActiveFlagColumn() As DataColumn
            Get
                Return Me.columnActiveFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NonStandardFlagColumn() As DataColumn
            Get
                Return Me.columnNonStandardFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property LimitClassColumn() As DataColumn
            Get
                Return Me.columnLimitClass
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qEcoViewCodeColumn() As DataColumn
            Get
                Return Me.columnqEcoViewCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides this property from the designer's property grid. The count comes
        ''' from Rows.Count, so it includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpLimitTypeRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer. The cast holds for
                ' rows created by this table.
                Return CType(Me.Rows(index), _Limit_FundGrpLimitTypeRow)
            End Get
        End Property

        ''' <summary>
        ''' Handlers of these four events receive the affected row already typed as
        ''' _Limit_FundGrpLimitTypeRow, together with the row action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event _Limit_FundGrpLimitTypeRowChanging As _Limit_FundGrpLimitTypeRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event _Limit_FundGrpLimitTypeRowChanged As _Limit_FundGrpLimitTypeRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event _Limit_FundGrpLimitTypeRowDeleting As _Limit_FundGrpLimitTypeRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event _Limit_FundGrpLimitTypeRowDeleted As _Limit_FundGrpLimitTypeRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Add_Limit_FundGrpLimitTypeRow(ByVal row As _Limit_FundGrpLimitTypeRow)
            ' As with the approval-limit table, the row must be detached and come from this table,
            ' and adding it checks the table's constraints.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
End Namespace
