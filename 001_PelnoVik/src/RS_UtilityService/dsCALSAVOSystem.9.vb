' Holds a typed table of nine columns whose rows are keyed by the five values DiminutionDate,
' Agency, Stage, Secured and qRank, plus the opening members of a second typed table,
' aaDORDAVIONotificationDataTable. Each table keeps private DataColumn fields. InitClass fills
' them when a table is built from scratch, and InitVars rebinds them by column name after
' deserialization or cloning, so the typed column properties stay tied to the live columns. Rows
' enter through the Add overloads and are looked up by the composite key with Find. Row changes
' surface as typed events after the base DataTable events. GetTypedTableSchema supplies the XML
' schema type for serialization and adds the dataset schema to the caller's schema set unless an
' equal-looking one is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' XmlSchemaProvider makes XmlSerializer call the shared GetTypedTableSchema for this
        ''' type's schema instead of reflecting over its members. Serializable permits binary
        ''' serialization, which comes back in through the protected constructor.
        ''' </summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class LorvoVexDiminutionPctTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDiminutionPctTrnRow)

            ''' <summary>
            ''' InitClass fills the nine column fields when the table is built fresh, and InitVars
            ''' rebinds them by name after deserialization or Clone. Every typed Column property
            ''' just returns one of them.
            ''' </summary>
            Private columnDiminutionDate As Global.System.Data.DataColumn

            ''' <summary>
            ''' InitClass caps Agency at 5 characters, so a longer string is rejected when it is
            ''' written to a row.
            ''' </summary>
            Private columnAgency As Global.System.Data.DataColumn

            Private columnStage As Global.System.Data.DataColumn

            Private columnSecured As Global.System.Data.DataColumn

            ''' <summary>
            ''' qRank is a Double yet part of the five-column key, so key matches on it need exactly
            ''' equal values.
            ''' </summary>
            Private columnqRank As Global.System.Data.DataColumn

            Private columnPDRate As Global.System.Data.DataColumn

            Private columnLGDRate As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            ''' <summary>
            ''' InitClass caps KeyInBy at 50 characters.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn

            ''' <summary>
            ''' Builds an empty table named LorvoVexDiminutionPctTrn with all nine columns and the
            ''' key. CreateInstance calls this same constructor, so clones start from the same
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexDiminutionPctTrn"
                ' BeginInit and EndInit bracket InitClass so the columns, the key constraint and
                ' the column limits are set up as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies table-level settings, but not columns or rows, from an existing table. The
            ''' table must belong to a DataSet, because table.DataSet is read in each comparison and
            ''' a detached table would raise a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value, so a table that merely inherits them keeps inheriting from
                ' whatever DataSet holds this one.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so en-US against en-US counts as equal and
                ' leaves Locale unset here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' The base constructor restores the columns from info, so InitClass must not run
            ''' again. InitVars only rebinds the fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Each Column property returns the cached field rather than looking up Columns by
            ''' name, so it reflects whatever InitClass or InitVars last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DiminutionDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminutionDate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AgencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgency
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStage
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecuredColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecured
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PDRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPDRate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LGDRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLGDRate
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
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(false)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Casts the row at index to the typed row. An index outside 0 to Count - 1 throws from
            ''' the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDiminutionPctTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexDiminutionPctTrnRow)
                End Get
            End Property

            ''' <summary>
            ''' The four typed events mirror RowChanging, RowChanged, RowDeleting and RowDeleted.
            ''' The overrides further down raise each one after the base class has raised its
            ''' untyped counterpart.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event LorvoVexDiminutionPctTrnRowChanging As LorvoVexDiminutionPctTrnRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event LorvoVexDiminutionPctTrnRowChanged As LorvoVexDiminutionPctTrnRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event LorvoVexDiminutionPctTrnRowDeleting As LorvoVexDiminutionPctTrnRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event LorvoVexDiminutionPctTrnRowDeleted As LorvoVexDiminutionPctTrnRowChangeEventHandler

            ''' <summary>
            ''' Adds a detached row built by the caller. A row already in a table, a duplicate key
            ''' or a null in any column makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                Me.Rows.Add(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddLorvoVexDiminutionPctTrnRow(ByVal DiminutionDate As Date, ByVal Agency As String, ByVal Stage As Integer, ByVal Secured As Integer, ByVal qRank As Double, ByVal PDRate As Double, ByVal LGDRate As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexDiminutionPctTrnRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds for
                ' rows made by this table.
                Dim rowLorvoVexDiminutionPctTrnRow As LorvoVexDiminutionPctTrnRow = CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
                ' ItemArray assigns by position, so values must follow the column order set by
                ' InitClass. For example, swapping Stage and Secured here would store each in the
                ' other's column without error, since both are Integer.
                Dim columnValuesArray() As Object = New Object() {DiminutionDate, Agency, Stage, Secured, qRank, PDRate, LGDRate, KeyInDate, KeyInBy}
                rowLorvoVexDiminutionPctTrnRow.ItemArray = columnValuesArray
                ' Adding checks the key and the nulls. A second row with the same five key values
                ' throws a ConstraintException and is not added.
                Me.Rows.Add(rowLorvoVexDiminutionPctTrnRow)
                Return rowLorvoVexDiminutionPctTrnRow
            End Function

            ''' <summary>
            ''' Looks up a row by the primary key built in InitClass, with the arguments in key
            ''' column order, and returns Nothing when no row matches. qRank is compared exactly, so
            ''' a value computed as 0.1 + 0.2 does not find a row stored with 0.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByDiminutionDateAgencyStageSecuredqRank(ByVal DiminutionDate As Date, ByVal Agency As String, ByVal Stage As Integer, ByVal Secured As Integer, ByVal qRank As Double) As LorvoVexDiminutionPctTrnRow
                Return CType(Me.Rows.Find(New Object() {DiminutionDate, Agency, Stage, Secured, qRank}),LorvoVexDiminutionPctTrnRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, not the rows, into an instance from
                ' CreateInstance. InitVars then points the copy's column fields at its own
                ' columns, so its typed properties do not refer back to this table.
                Dim cln As LorvoVexDiminutionPctTrnDataTable = CType(MyBase.Clone,LorvoVexDiminutionPctTrnDataTable)
                cln.InitVars
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base methods such as Clone create this typed table rather than a plain
                ' DataTable.
                Return New LorvoVexDiminutionPctTrnDataTable()
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                ' Columns are looked up by name. A column missing from the collection leaves its
                ' field as Nothing, and the matching typed property then returns Nothing.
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' Columns are added in the order that the value-based Add overload and ItemArray
                ' depend on: DiminutionDate, Agency, Stage, Secured, qRank, PDRate, LGDRate,
                ' KeyInDate, KeyInBy.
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
                ' Constraint1 covers the first five columns with isPrimaryKey set to true, so it
                ' also becomes the primary key that Rows.Find needs. Agency values in the key are
                ' compared under the table's CaseSensitive setting.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDiminutionDate, Me.columnAgency, Me.columnStage, Me.columnSecured, Me.columnqRank}, true))
                ' Every column rejects DBNull, so a row from NewLorvoVexDiminutionPctTrnRow must have
                ' all nine values set before it can be added.
                Me.columnDiminutionDate.AllowDBNull = false
                Me.columnAgency.AllowDBNull = false
                ' Setting an Agency longer than 5 characters on a row is rejected before the row
                ' is stored.
                Me.columnAgency.MaxLength = 5
                Me.columnStage.AllowDBNull = false
                Me.columnSecured.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnPDRate.AllowDBNull = false
                Me.columnLGDRate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' A KeyInBy longer than 50 characters is rejected the same way.
                Me.columnKeyInBy.MaxLength = 50
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewLorvoVexDiminutionPctTrnRow() As LorvoVexDiminutionPctTrnRow
                ' The new row is detached, and it joins the table only through
                ' AddLorvoVexDiminutionPctTrnRow.
                Return CType(Me.NewRow,LorvoVexDiminutionPctTrnRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is a LorvoVexDiminutionPctTrnRow, which lets Item,
                ' Find and the event handlers cast rows without a type check.
                Return New LorvoVexDiminutionPctTrnRow(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class as the kind of row this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexDiminutionPctTrnRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which the hidden
                ' LorvoVexDiminutionPctTrnRowChangedEvent field shows by being non-Nothing. The
                ' row is cast to the typed row, and the action, such as Add or Change, is passed
                ' along.
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanged(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is applied and after the base RowChanging event, so
                ' handlers still see the row as it was.
                If (Not (Me.LorvoVexDiminutionPctTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowChanging(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Deleted fires after the row is marked deleted. Reading its current values in a
                ' handler throws, so handlers must read the Original version.
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleted(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Deleting fires after the base RowDeleting event while the row's values are still
                ' readable.
                If (Not (Me.LorvoVexDiminutionPctTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDiminutionPctTrnRowDeleting(Me, New LorvoVexDiminutionPctTrnRowChangeEvent(CType(e.Row,LorvoVexDiminutionPctTrnRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemoveLorvoVexDiminutionPctTrnRow(ByVal row As LorvoVexDiminutionPctTrnRow)
                ' Unlike calling Delete on the row, Rows.Remove takes the row out of the table, so
                ' no Deleted row remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Builds the schema type XmlSerializer uses for this table. It is a sequence of XML
            ''' Schema content followed by one element from the diffgram namespace, with fixed
            ''' namespace and tableTypeName attributes that identify this table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsCALSAVOSystem is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements. any2 keeps the default MaxOccurs of 1, so exactly one diffgram element
                ' is expected.
                any1.MinOccurs = New Decimal(0)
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
                attribute2.FixedValue = "LorvoVexDiminutionPctTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the dataset's target namespace, each one is
                ' written out and compared with the dataset schema to avoid adding a duplicate. A
                ' match returns without changing xs.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas whose written length equals s1's are scanned; for
                            ' example, a 2,000-byte schema is skipped at once against a 2,048-byte
                            ' one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams a byte at a time, stopping at the end of s1
                                ' or at the first unequal pair. The check that follows treats
                                ' reaching the end of s1 as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed whether the loop returns early, finishes
                        ' or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or when none compared equal. The
                ' dataset schema is then added to xs before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotificationRow)

            ''' <summary>
            ''' Holds this table's six column fields. qNotificationIDColumn returns the first of
            ''' them.
            ''' </summary>
            Private columnqNotificationID As Global.System.Data.DataColumn

            Private columnU_ID As Global.System.Data.DataColumn

            Private columnTitle As Global.System.Data.DataColumn

            Private columnMessage As Global.System.Data.DataColumn

            Private columnKeyInDate As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            ''' <summary>
            ''' Builds an empty aaDORDAVIONotification table, running InitClass inside BeginInit and
            ''' EndInit as the first table's constructor does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIONotification"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Follows the same copying rules as the first table's copy constructor. The table must
            ''' belong to a DataSet, and CaseSensitive, Locale and Namespace are copied only where
            ''' they differ from that DataSet's values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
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
            ''' After the base restores the table from info, InitVars rebinds the column fields
            ''' instead of rebuilding the columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Returns the cached column field rather than looking the column up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qNotificationIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqNotificationID
                End Get
            End Property

        End Class

    End Class
End Namespace
