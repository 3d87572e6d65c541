' Defines a typed in-memory table, nested in the DsProGenGST data set, with fourteen columns keyed
' by the string column qExpType, and typed ways to add, find, remove and watch rows. The public
' constructor names the table and runs InitClass inside BeginInit/EndInit, which builds the
' columns, the primary key and the null and length rules. InitVars instead rebinds the cached
' column fields by name to columns that already exist, after deserialization or Clone.
' NewRowFromBuilder makes every row a aaDORDAVIOExpPaymentTypeCalsavoRow, which the casts
' throughout rely on. The OnRow overrides forward the base row events to the typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet

        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class aaDORDAVIOExpPaymentTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExpPaymentTypeCalsavoRow)

            ''' <summary>
            ''' The column fields are the only backing for the typed column properties. InitClass
            ''' creates them for a new table and InitVars looks them up by name on an existing one,
            ''' so a field stays Nothing if no column of that exact name is present.
            ''' </summary>
            Private columnqExpType As Global.System.Data.DataColumn

            Private columnDescription As Global.System.Data.DataColumn

            Private columnGenInvoiceFlag As Global.System.Data.DataColumn

            Private columnReimburseFlag As Global.System.Data.DataColumn

            Private columnExpGLCode As Global.System.Data.DataColumn

            Private columnExpAssetAccType As Global.System.Data.DataColumn

            Private columnBankGLCode As Global.System.Data.DataColumn

            Private columnBankAssetAccType As Global.System.Data.DataColumn

            Private columnTaxGLCode As Global.System.Data.DataColumn

            Private columnTaxAssetAccType As Global.System.Data.DataColumn

            Private columnTaxBankGLCode As Global.System.Data.DataColumn

            Private columnTaxBankAssetAccType As Global.System.Data.DataColumn

            ''' <summary>
            ''' KeyInDate is a required Date column with no default value, so every row must have it
            ''' set before it is added.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn

            Private columnKeyInBy As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                ' Schema setup happens inside BeginInit/EndInit so the columns and constraints are
                ' added as one initialization step.
                MyBase.New()
                ' This name is how the table is found in its DataSet's Tables collection and how
                ' it is written to and read from XML.
                Me.TableName = "aaDORDAVIOExpPaymentTypeCalsavo"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                ' table.DataSet is read here and below without a check, so the source table must
                ' belong to a DataSet. A setting is copied only where it differs from that
                ' DataSet, so matching settings go on following whichever DataSet this table
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so an "en-US" table under an "en-GB" data set
                ' gets its own Locale, while two equal names leave it unset.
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
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars then binds the fields to those restored columns, because InitClass is
                ' not run on this path.
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Each column property returns the cached field, so callers can use column objects
            ''' instead of name strings. It reflects whatever InitClass or InitVars last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qExpTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqExpType
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property GenInvoiceFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGenInvoiceFlag
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReimburseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReimburseFlag
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ExpGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpGLCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ExpAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpAssetAccType
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankGLCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAssetAccType
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TaxGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxGLCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TaxAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAssetAccType
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TaxBankGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxBankGLCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TaxBankAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxBankAssetAccType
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' after Delete on one of three rows Count still reads 3 until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOExpPaymentTypeCalsavoRow
                Get
                    ' Index is zero-based. An index outside 0 to Count - 1 throws, and the cast
                    ' succeeds because NewRowFromBuilder makes every row this type.
                    Return CType(Me.Rows(index), aaDORDAVIOExpPaymentTypeCalsavoRow)
                End Get
            End Property

            ''' <summary>
            ''' These typed events are raised only from the OnRow overrides below, after the
            ''' matching base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOExpPaymentTypeCalsavoRowChanging As aaDORDAVIOExpPaymentTypeCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOExpPaymentTypeCalsavoRowChanged As aaDORDAVIOExpPaymentTypeCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOExpPaymentTypeCalsavoRowDeleting As aaDORDAVIOExpPaymentTypeCalsavoRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOExpPaymentTypeCalsavoRowDeleted As aaDORDAVIOExpPaymentTypeCalsavoRowChangeEventHandler

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddaaDORDAVIOExpPaymentTypeCalsavoRow(ByVal row As aaDORDAVIOExpPaymentTypeCalsavoRow)
                ' The row must come from this table's NewaaDORDAVIOExpPaymentTypeCalsavoRow. A row that
                ' already belongs to any table is rejected. The same key, null and length rules
                ' apply as for the overload below.
                Me.Rows.Add(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddaaDORDAVIOExpPaymentTypeCalsavoRow( _
                        ByVal qExpType As String, _
                        ByVal Description As String, _
                        ByVal GenInvoiceFlag As Short, _
                        ByVal ReimburseFlag As Boolean, _
                        ByVal ExpGLCode As String, _
                        ByVal ExpAssetAccType As String, _
                        ByVal BankGLCode As String, _
                        ByVal BankAssetAccType As String, _
                        ByVal TaxGLCode As String, _
                        ByVal TaxAssetAccType As String, _
                        ByVal TaxBankGLCode As String, _
                        ByVal TaxBankAssetAccType As String, _
                        ByVal KeyInDate As Date, _
                        ByVal KeyInBy As String _
                                ) As aaDORDAVIOExpPaymentTypeCalsavoRow
                Dim rowaaDORDAVIOExpPaymentTypeCalsavoRow As aaDORDAVIOExpPaymentTypeCalsavoRow = CType(Me.NewRow, aaDORDAVIOExpPaymentTypeCalsavoRow)
                ' The array order must match the column order built in InitClass: qExpType at
                ' index 0, GenInvoiceFlag at 2, KeyInDate at 12 and KeyInBy at 13. Reordering
                ' either one puts values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qExpType, Description, GenInvoiceFlag, ReimburseFlag, ExpGLCode, ExpAssetAccType, BankGLCode, BankAssetAccType, TaxGLCode, TaxAssetAccType, TaxBankGLCode, TaxBankAssetAccType, KeyInDate, KeyInBy}
                ' Values are checked against the column types and MaxLength while ItemArray is
                ' set. An ExpGLCode of seven characters fails here, against a limit of 6, and the
                ' row is never added.
                rowaaDORDAVIOExpPaymentTypeCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key and the non-null rules. A second row with an
                ' existing qExpType throws ConstraintException, and Nothing in a required column
                ' throws NoNullAllowedException. In both cases the new row stays detached.
                Me.Rows.Add(rowaaDORDAVIOExpPaymentTypeCalsavoRow)
                Return rowaaDORDAVIOExpPaymentTypeCalsavoRow
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByqExpType(ByVal qExpType As String) As aaDORDAVIOExpPaymentTypeCalsavoRow
                ' Find uses the primary key set up by the unique constraint in InitClass and
                ' returns Nothing when no row matches. String matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qExpType}), aaDORDAVIOExpPaymentTypeCalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows into an instance from
                ' CreateInstance, so the cast to this type holds.
                Dim cln As aaDORDAVIOExpPaymentTypeCalsavoDataTable = CType(MyBase.Clone, aaDORDAVIOExpPaymentTypeCalsavoDataTable)
                ' InitVars points the clone's fields at the columns the clone now holds, so its
                ' typed column properties return its own columns.
                cln.InitVars()
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table, such as for Clone, so
                ' copies keep this typed class rather than a plain DataTable.
                Return New aaDORDAVIOExpPaymentTypeCalsavoDataTable()
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                ' Each lookup is by the column name used in InitClass. A renamed column would
                ' leave its field Nothing and break the matching property and row accessors.
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnGenInvoiceFlag = MyBase.Columns("GenInvoiceFlag")
                Me.columnReimburseFlag = MyBase.Columns("ReimburseFlag")
                Me.columnExpGLCode = MyBase.Columns("ExpGLCode")
                Me.columnExpAssetAccType = MyBase.Columns("ExpAssetAccType")
                Me.columnBankGLCode = MyBase.Columns("BankGLCode")
                Me.columnBankAssetAccType = MyBase.Columns("BankAssetAccType")
                Me.columnTaxGLCode = MyBase.Columns("TaxGLCode")
                Me.columnTaxAssetAccType = MyBase.Columns("TaxAssetAccType")
                Me.columnTaxBankGLCode = MyBase.Columns("TaxBankGLCode")
                Me.columnTaxBankAssetAccType = MyBase.Columns("TaxBankAssetAccType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element of its row when the
                ' data set is written as XML.
                Me.columnqExpType = New Global.System.Data.DataColumn("qExpType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnGenInvoiceFlag = New Global.System.Data.DataColumn("GenInvoiceFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGenInvoiceFlag)
                Me.columnReimburseFlag = New Global.System.Data.DataColumn("ReimburseFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReimburseFlag)
                Me.columnExpGLCode = New Global.System.Data.DataColumn("ExpGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpGLCode)
                Me.columnExpAssetAccType = New Global.System.Data.DataColumn("ExpAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpAssetAccType)
                Me.columnBankGLCode = New Global.System.Data.DataColumn("BankGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGLCode)
                Me.columnBankAssetAccType = New Global.System.Data.DataColumn("BankAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAssetAccType)
                Me.columnTaxGLCode = New Global.System.Data.DataColumn("TaxGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxGLCode)
                Me.columnTaxAssetAccType = New Global.System.Data.DataColumn("TaxAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAssetAccType)
                Me.columnTaxBankGLCode = New Global.System.Data.DataColumn("TaxBankGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxBankGLCode)
                Me.columnTaxBankAssetAccType = New Global.System.Data.DataColumn("TaxBankAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxBankAssetAccType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The constraint is created with isPrimaryKey True, which makes qExpType the
                ' table's PrimaryKey. FindByqExpType depends on this, because Rows.Find throws
                ' MissingPrimaryKeyException on a table without a primary key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqExpType}, True))
                Me.columnqExpType.AllowDBNull = False
                Me.columnqExpType.Unique = True
                ' Key values may be up to 15 characters, so a 16-character qExpType is rejected
                ' when it is assigned.
                Me.columnqExpType.MaxLength = 15
                ' All fourteen columns refuse nulls. The string limits are 500 for Description, 6
                ' for each GL code, 3 for each account type and 50 for KeyInBy.
                Me.columnDescription.AllowDBNull = False
                Me.columnDescription.MaxLength = 500
                ' GenInvoiceFlag is a Short and ReimburseFlag a Boolean, so neither has a length
                ' limit, only the non-null rule.
                Me.columnGenInvoiceFlag.AllowDBNull = False
                Me.columnReimburseFlag.AllowDBNull = False
                Me.columnExpGLCode.AllowDBNull = False
                Me.columnExpGLCode.MaxLength = 6
                Me.columnExpAssetAccType.AllowDBNull = False
                Me.columnExpAssetAccType.MaxLength = 3
                Me.columnBankGLCode.AllowDBNull = False
                Me.columnBankGLCode.MaxLength = 6
                Me.columnBankAssetAccType.AllowDBNull = False
                Me.columnBankAssetAccType.MaxLength = 3
                Me.columnTaxGLCode.AllowDBNull = False
                Me.columnTaxGLCode.MaxLength = 6
                Me.columnTaxAssetAccType.AllowDBNull = False
                Me.columnTaxAssetAccType.MaxLength = 3
                Me.columnTaxBankGLCode.AllowDBNull = False
                Me.columnTaxBankGLCode.MaxLength = 6
                Me.columnTaxBankAssetAccType.AllowDBNull = False
                Me.columnTaxBankAssetAccType.MaxLength = 3
                ' There is no default value for KeyInDate, so a row from
                ' NewaaDORDAVIOExpPaymentTypeCalsavoRow starts with DBNull here and cannot be
                ' added until a date is set.
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 50
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewaaDORDAVIOExpPaymentTypeCalsavoRow() As aaDORDAVIOExpPaymentTypeCalsavoRow
                ' Returns a detached row with this table's schema and every column at DBNull. All
                ' required columns must be filled before the row is passed to
                ' AddaaDORDAVIOExpPaymentTypeCalsavoRow.
                Return CType(Me.NewRow, aaDORDAVIOExpPaymentTypeCalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow produce the typed row class. The casts in
                ' AddaaDORDAVIOExpPaymentTypeCalsavoRow and NewaaDORDAVIOExpPaymentTypeCalsavoRow depend on it.
                Return New aaDORDAVIOExpPaymentTypeCalsavoRow(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base class uses this type when it builds arrays of rows, so those arrays
                ' hold the typed row class.
                Return GetType(aaDORDAVIOExpPaymentTypeCalsavoRow)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base event runs first, so plain RowChanged subscribers see the change before
                ' typed ones. The Nothing check skips building the typed event arguments when
                ' nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOExpPaymentTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpPaymentTypeCalsavoRowChanged(Me, New aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOExpPaymentTypeCalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler here propagates to the code that was changing
                ' the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOExpPaymentTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpPaymentTypeCalsavoRowChanging(Me, New aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOExpPaymentTypeCalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this fires the row is in the Deleted state, and reading its current values
                ' throws DeletedRowInaccessibleException. Only original values can still be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOExpPaymentTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpPaymentTypeCalsavoRowDeleted(Me, New aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOExpPaymentTypeCalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers run before the delete takes effect, so the row's current values can
                ' still be read here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOExpPaymentTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpPaymentTypeCalsavoRowDeleting(Me, New aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent(CType(e.Row, aaDORDAVIOExpPaymentTypeCalsavoRow), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemoveaaDORDAVIOExpPaymentTypeCalsavoRow(ByVal row As aaDORDAVIOExpPaymentTypeCalsavoRow)
                ' Remove takes the row out of the table entirely and leaves it detached, unlike
                ' Delete. No Deleted row remains for later change tracking, and Count drops at
                ' once.
                Me.Rows.Remove(row)
            End Sub

        End Class

    End Class

End Namespace
