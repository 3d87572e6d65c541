' Defines two strongly typed DataTables nested in the dsCALSAVOCompliance dataset. One is keyed by
' a stock code and holds a maximum and minimum price. The other holds a fund code, a product type
' and a tenor, and both carry an active flag plus who-and-when entry fields. A freshly built table
' creates its columns in InitClass, while InitVars re-binds the cached column fields by name
' whenever the columns already exist, as after deserialization or cloning. Row add, find and
' remove methods wrap the base Rows collection, and the row-event overrides re-raise base
' notifications as typed events. The shared GetTypedTableSchema supplies the XML schema used when
' a table is serialized on its own.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    ''' <summary>
    ''' The price-limit table; the XmlSchemaProvider attribute makes XML serialization call
    ''' GetTypedTableSchema for this type's schema instead of reflecting over its members.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class _Limit_PriceLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_PriceLimitCalsavoRow)
        
        ''' <summary>
        ''' The column fields are cached references into Columns, set by InitClass or InitVars; if
        ''' the column collection is rebuilt without InitVars running, the typed accessors return
        ''' Nothing or columns that no longer belong to this table.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnMAX_Price As DataColumn
        
        Private columnMIN_Price As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit put the table in initialization mode while InitClass adds the
            ' columns and the unique constraint, so setup is applied as one batch.
            MyBase.New
            Me.TableName = "_Limit_PriceLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table but no columns or rows, and
            ' InitClass is not called, so the column fields stay Nothing until columns exist and
            ' InitVars runs; table.DataSet must not be Nothing or the comparisons below throw.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only where they differ from the owning
            ' dataset, so matching values stay inherited from the dataset rather than pinned on
            ' this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data; InitVars
            ' then binds the fields to those columns by name, and InitClass is skipped so no
            ' column is added twice.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAX_PriceColumn() As DataColumn
            Get
                Return Me.columnMAX_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_PriceColumn() As DataColumn
            Get
                Return Me.columnMIN_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As DataColumn
            Get
                Return Me.columnActiveFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_PriceLimitCalsavoRow
            Get
                ' An index outside 0 to Count - 1 throws from Rows; the cast holds because
                ' NewRowFromBuilder builds every row of this table as _Limit_PriceLimitCalsavoRow.
                Return CType(Me.Rows(index),_Limit_PriceLimitCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides further down, each after
        ''' the matching base handler has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowChanging As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowChanged As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowDeleting As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_PriceLimitCalsavoRowDeleted As _Limit_PriceLimitCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
            ' The row must come from New_Limit_PriceLimitCalsavoRow on this table. A row already in a
            ' table, or built for another table, throws on Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_PriceLimitCalsavoRow(ByVal qStockCode As String, ByVal MAX_Price As Double, ByVal MIN_Price As Double, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_PriceLimitCalsavoRow
            ' The values must follow the column order set in InitClass: qStockCode, MAX_Price,
            ' MIN_Price, ActiveFlag, KeyInDate, KeyInBy. Adding a second row with stock code "A1"
            ' breaks Constraint1, so Rows.Add throws a ConstraintException and the row is not
            ' added.
            Dim row_Limit_PriceLimitCalsavoRow As _Limit_PriceLimitCalsavoRow = CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, MAX_Price, MIN_Price, ActiveFlag, KeyInDate, KeyInBy}
            row_Limit_PriceLimitCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_PriceLimitCalsavoRow)
            Return row_Limit_PriceLimitCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As _Limit_PriceLimitCalsavoRow
            ' Searches by primary key, which Constraint1 makes qStockCode; returns Nothing when no
            ' row matches, and string matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qStockCode}),_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema without rows into a new instance; InitVars then
            ' re-reads the columns by name so the clone's typed fields point at its own columns,
            ' not at this table's.
            Dim cln As _Limit_PriceLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_PriceLimitCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a blank table of the same kind, which
            ' keeps clones and copies typed.
            Return New _Limit_PriceLimitCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) yields Nothing for an unknown name, so these names must match the ones
            ' InitClass uses or the matching accessor silently returns Nothing.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnMAX_Price = MyBase.Columns("MAX_Price")
            Me.columnMIN_Price = MyBase.Columns("MIN_Price")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and the ItemArray built in the six-value Add
            ' function depends on exactly this order.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnMAX_Price = New DataColumn("MAX_Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_Price)
            Me.columnMIN_Price = New DataColumn("MIN_Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_Price)
            Me.columnActiveFlag = New DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes Constraint1 the primary key on qStockCode, which FindByqStockCode
            ' relies on; the null and unique settings below agree with that key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, true))
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.Unique = true
            ' Assigning a stock code longer than 50 characters throws at assignment time, not at
            ' Add.
            Me.columnqStockCode.MaxLength = 50
            ' All six columns reject nulls, so a row from New_Limit_PriceLimitCalsavoRow must have
            ' every field set before it is added, or Rows.Add throws NoNullAllowedException.
            Me.columnMAX_Price.AllowDBNull = false
            Me.columnMIN_Price.AllowDBNull = false
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_PriceLimitCalsavoRow() As _Limit_PriceLimitCalsavoRow
            ' The row is detached and not yet in Rows; it counts toward Count only after
            ' Add_Limit_PriceLimitCalsavoRow.
            Return CType(Me.NewRow,_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow goes through this builder, so every row the table creates is typed, which is
            ' what the casts in this class rely on.
            Return New _Limit_PriceLimitCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds arrays of rows, for
            ' example from Select.
            Return GetType(_Limit_PriceLimitCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' the typed event; the check skips building event arguments when no typed handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowChanged(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is applied; e.Action says whether the row is being added,
            ' changed, deleted or committed.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowChanging(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By now the row is in the Deleted state, so a handler that reads its current values
            ' gets a DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleted(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_PriceLimitCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_PriceLimitCalsavoRowDeleting(Me, New _Limit_PriceLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_PriceLimitCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_PriceLimitCalsavoRow(ByVal row As _Limit_PriceLimitCalsavoRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no pending deletion
            ' remains for a later update to a database; Delete on the row would leave it marked
            ' instead.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose sequence allows any number of XML Schema elements
            ' followed by one diffgram element, with fixed namespace and tableTypeName attributes.
            ' It then registers the dataset schema in xs unless a byte-identical one is already
            ' there.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is built only to read its Namespace and its serializable schema.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum, so the inline schema part may
            ' repeat freely.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, so the row data always travels as a
            ' diffgram after the schema.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset's namespace lets a reader match the table back
            ' to this dataset type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_PriceLimitCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds no schema for this target namespace, the comparison is skipped and the
            ' dataset schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once; each candidate is then written to
                    ' s2, which SetLength(0) empties first so leftovers from a longer earlier
                    ' schema don't remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only streams of equal length are compared byte by byte. With two
                        ' 4,000-byte streams that match throughout, s1.Position reaches 4,000,
                        ' equal to Length, and the type is returned without adding a duplicate; a
                        ' mismatch at byte 100 ends the loop with Position at 100.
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
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, so the dataset schema is added and the
            ' type's namespace can be resolved from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_TenorLimitCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_TenorLimitCalsavoRow)
        
        ''' <summary>
        ''' The tenor-limit table keeps the same cached column-field pattern as the price-limit
        ''' table; these fields are set only by its InitClass or InitVars.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnTenor As DataColumn
        
        Private columnActiveFlag As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Same startup order as the price-limit table: the name is set first, then columns are
            ' built inside BeginInit and EndInit.
            MyBase.New
            Me.TableName = "_Limit_TenorLimitCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table; the owning dataset must
            ' exist, and the column fields stay unset until columns exist and InitVars runs.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Columns come back from the serialized data, so only InitVars runs to bind the fields
            ' to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Returns the cached field, which is Nothing if InitVars has not bound it to an
                ' existing column.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As DataColumn
            Get
                Return Me.columnActiveFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events fire only when overrides of the base row hooks raise them; base
        ''' subscribers of RowChanging and the related events are notified either way.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TenorLimitCalsavoRowChanging As _Limit_TenorLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TenorLimitCalsavoRowChanged As _Limit_TenorLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TenorLimitCalsavoRowDeleting As _Limit_TenorLimitCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_TenorLimitCalsavoRowDeleted As _Limit_TenorLimitCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
