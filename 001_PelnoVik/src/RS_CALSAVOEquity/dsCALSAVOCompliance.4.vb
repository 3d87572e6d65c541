' Defines strongly typed tables for a compliance DataSet. One table is keyed by fund code and
' product type and holds a tenor, an active flag and entry stamps; the other holds user, asset
' class, threshold and limit columns. Rows come from NewRow, which the overridden
' NewRowFromBuilder makes the typed row class; they are filled by position through ItemArray and
' added to Rows, where key and column rules are checked. InitClass binds the typed column fields
' when a table is built, and InitVars rebinds them by name after cloning or deserialization, so
' every typed accessor needs one of them to have run. Base row events are re-raised as typed
' events, and a shared schema method adds the dataset schema to an XmlSchemaSet unless an
' identical copy is already there.
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class _Limit_TenorLimitCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted, so it can be larger than the number of rows a DataView or Select returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As _Limit_TenorLimitCalsavoRow
                Get
                    ' Indexes Rows by position, and an index outside 0 to Count - 1 makes the
                    ' collection throw. The cast holds because NewRowFromBuilder makes every row
                    ' of this table the typed row class.
                    Return CType(Me.Rows(index),_Limit_TenorLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base class has raised its untyped RowChanging
            ''' event, so both sets of handlers see the same row and action, untyped handlers first.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowChanging As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once a change to a row has been applied, after the untyped
            ''' RowChanged event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowChanged As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires before a row's state becomes Deleted and Deleted fires after; both
            ''' are raised from the overrides further down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowDeleting As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TenorLimitCalsavoRowDeleted As _Limit_TenorLimitCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
                ' Rows.Add throws for a row that belongs to another table or is already in this
                ' one, and it enforces the key and null rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row by position, so the six arguments must follow the column order of
            ''' InitClass: fund code, product type, tenor, flag, date, entry user. For example, a
            ''' 16-character fund code fails when ItemArray is assigned because that column's
            ''' MaxLength is 15. A second call with the same fund code and product type fails in
            ''' Rows.Add with a ConstraintException from the primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_TenorLimitCalsavoRow(ByVal qFundCode As String, ByVal qProductType As String, ByVal Tenor As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TenorLimitCalsavoRow
                Dim r As _Limit_TenorLimitCalsavoRow = CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qProductType, Tenor, ActiveFlag, KeyInDate, KeyInBy}
                ' ItemArray sets all columns at once and converts each value to its column's type;
                ' a value that cannot be converted throws before the row is added.
                r.ItemArray = columnValuesArray
                Me.Rows.Add(r)
                Return r
            End Function
            
            ''' <summary>
            ''' Searches the two-column primary key made in InitClass, so the values must be given
            ''' in key order: fund code, then product type. Returns Nothing when no row matches, and
            ''' string matching follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqProductType(ByVal qFundCode As String, ByVal qProductType As String) As _Limit_TenorLimitCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qFundCode, qProductType}),_Limit_TenorLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then binds the copy's column fields by name to the columns the copy
                ' itself holds, so its typed accessors do not reach another table's columns.
                Dim cln As _Limit_TenorLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TenorLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this so that they produce this typed class rather than
            ''' a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _Limit_TenorLimitCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are created in the order that the ItemArray fill in
                ' Add_Limit_TenorLimitCalsavoRow depends on; reordering them would shift every
                ' value into the wrong column.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqFundCodeqProductType searches and Rows.Add enforces across both columns
                ' together.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqProductType}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength counts characters, and a longer string is rejected when it is assigned
                ' to the row rather than truncated.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' Every column disallows nulls and has no default. A row from
                ' New_Limit_TenorLimitCalsavoRow must have all six values set before it is added, or
                ' NoNullAllowedException is thrown.
                Me.columnTenor.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_TenorLimitCalsavoRow() As _Limit_TenorLimitCalsavoRow
                Return CType(Me.NewRow,_Limit_TenorLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this, which is why every row this table creates can be
                ' cast to the typed row class.
                Return New _Limit_TenorLimitCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates arrays of rows for
                ' this table.
                Return GetType(_Limit_TenorLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Each of the four overrides calls the base method first, so the untyped event
                ' fires before the typed one. The override then wraps the same row and action in
                ' the typed event argument.
                MyBase.OnRowChanged(e)
                RaiseEvent _Limit_TenorLimitCalsavoRowChanged(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _Limit_TenorLimitCalsavoRowChanging(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _Limit_TenorLimitCalsavoRowDeleted(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _Limit_TenorLimitCalsavoRowDeleting(Me, New _Limit_TenorLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TenorLimitCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_TenorLimitCalsavoRow(ByVal row As _Limit_TenorLimitCalsavoRow)
                ' Rows.Remove takes the row out of the table at once and leaves no Deleted state
                ' behind, so a later adapter update will not treat it as a deletion; calling
                ' Delete on the row keeps that state.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Gives the XML schema type for this table: a sequence of zero or more elements
                ' from the XML Schema namespace followed by one DiffGram element, both processed
                ' laxly. It adds fixed attributes naming the dataset namespace and the table type,
                ' and it also makes sure the dataset's own schema is in the set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is created only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
                attribute2.FixedValue = "_Limit_TenorLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the target namespace, each one is written
                ' out and compared with the dataset schema byte by byte. A match means the schema
                ' is already there, and the type is returned without adding it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Emptying s2 before each candidate is written keeps a shorter schema
                            ' from leaving trailing bytes of the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length acts as a quick filter; for example, schemas of 1200
                            ' and 1201 bytes are never compared. With equal lengths the loop below
                            ' stops at the first differing byte, so s1 reaching its end means
                            ' every byte matched.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no identical schema was found. A schema
                ' with the same namespace but different content is added alongside the schemas
                ' already there.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _Limit_TransactionLimitCalsavoDataTable
            Inherits TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Each column field is set when InitClass creates the columns in the public
            ''' constructor, or by InitVars after deserialization. Until then it is Nothing, and its
            ''' Column property returns Nothing.
            ''' </summary>
            Private columnqUserID As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnType As DataColumn
            
            Private columnThreshold As DataColumn
            
            Private columnTransactionLimit As DataColumn
            
            Private columnAdditionalLimit As DataColumn
            
            Private columnCheckLevel As DataColumn
            
            Private columnActiveFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the column and constraint setup runs
                ' as one initialization step on a table that already has its fixed name.
                MyBase.New
                Me.TableName = "_Limit_TransactionLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table but no columns or rows.
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its dataset, so a value it merely inherits is not fixed on the new
                ' table. table.DataSet must not be Nothing, because all three checks read it.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Runs when the table is deserialized: the base constructor restores columns and
                ' rows from info, and InitVars then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUserIDColumn() As DataColumn
                Get
                    ' This and the nine column properties after it return the bound fields. They
                    ' give the DataColumn objects themselves, for example to read a value with
                    ' row(column) or to name a sort column, without repeating column names as
                    ' strings.
                    Return Me.columnqUserID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdColumn() As DataColumn
                Get
                    Return Me.columnThreshold
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionLimitColumn() As DataColumn
                Get
                    Return Me.columnTransactionLimit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdditionalLimitColumn() As DataColumn
                Get
                    Return Me.columnAdditionalLimit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckLevelColumn() As DataColumn
                Get
                    Return Me.columnCheckLevel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As in the tenor table, counts every entry in Rows, including rows marked
                    ' Deleted that have not been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As _Limit_TransactionLimitCalsavoRow
                Get
                    ' Indexes Rows by position and casts the result to the typed row; an index
                    ' outside 0 to Count - 1 makes the collection throw.
                    Return CType(Me.Rows(index),_Limit_TransactionLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, raised for a row before a change to
            ''' it is applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowChanging As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
