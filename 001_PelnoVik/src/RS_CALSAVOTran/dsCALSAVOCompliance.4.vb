' Defines two typed ADO.NET tables within a typed DataSet: one whose rows are keyed by a unique
' fund-group code, and one whose rows are keyed by the triple of stock code, limit type and
' attribute. A table built fresh gets its columns and constraints from InitClass. A table restored
' from serialization or cloned instead rebinds its cached column fields by name through InitVars.
' The base class creates every row through NewRowFromBuilder, so each row is the typed row class,
' and base row notifications are re-raised as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema used for serialization, adding the dataset's schema
' to the caller's set unless a byte-identical one is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_FundGrpCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpCalsavoRow)
        
        ''' <summary>
        ''' Builds the table's shape once, when the table is first constructed. Columns are added in
        ''' the order qFundGrpCode, FundGrpName, KeyInDate, KeyInBy, which fixes their ordinal
        ''' positions for any positional value array such as ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnFundGrpName = New Global.System.Data.DataColumn("FundGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpName)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the primary key, so Rows.Find searches on
            ' qFundGrpCode and adding a second row with an existing code throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode}, true))
            Me.columnqFundGrpCode.AllowDBNull = false
            Me.columnqFundGrpCode.Unique = true
            ' String values longer than 15 characters are rejected when assigned to this column.
            Me.columnqFundGrpCode.MaxLength = 15
            Me.columnFundGrpName.AllowDBNull = false
            Me.columnFundGrpName.MaxLength = 100
            ' KeyInDate is a Date column, so it has no MaxLength and is only required to be
            ' non-null before the row is added.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_FundGrpCalsavoRow() As _Limit_FundGrpCalsavoRow
            ' NewRow goes through NewRowFromBuilder, which guarantees this cast succeeds. The row
            ' it returns is detached and is not part of the table until it is added.
            Return CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, including rows created while
            ' loading data, so every row in the table is the typed class.
            Return New _Limit_FundGrpCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it has to create row arrays of the
            ' right element type.
            Return GetType(_Limit_FundGrpCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event fires. e.Action tells handlers whether the change was an add,
            ' change, commit, rollback and so on.
            MyBase.OnRowChanged(e)
            ' Checking the backing delegate first means no event-args object is allocated when
            ' nobody is listening.
            If (Not (Me._Limit_FundGrpCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowChanged(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied. An exception thrown by a handler propagates and
            ' aborts the change.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_FundGrpCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowChanging(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs, a deleted row is in the Deleted state, so handlers cannot
            ' read its current values without an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_FundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowDeleted(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row's values are still readable, so inspect or log them here rather
            ' than in the Deleted event.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_FundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowDeleting(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
            ' Rows.Remove deletes the row and accepts the change immediately. The row leaves the
            ' table outright instead of staying in the Deleted state, so a later data-adapter
            ' update has no pending delete to send for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table's XML content model for the serializer, referring back to the
            ' whole dataset's schema rather than describing the columns here.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is used only to read its namespace and its serializable
            ' schema. It holds no data.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come before the data. Lax processing validates only what can be
            ' resolved.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one diffgram element (minimum 1, default
            ' maximum 1), so the table's data travels as a diffgram.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader identify the dataset
            ' namespace and table type the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_FundGrpCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adding a schema whose target namespace is already present could duplicate it. So
            ' each existing schema for that namespace is first compared with this one by their
            ' serialized bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and holds the dataset schema. s2 is reused for each
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write ensures bytes left over from a longer
                        ' earlier candidate do not pollute the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, so both positions advance
                            ' together. For example, if two 100-byte schemas differ at the 40th
                            ' byte, the loop stops with s1.Position at 40.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has consumed all of s1, the schema is treated as
                            ' already present. The type is returned without adding anything to xs.
                            ' In the 40-of-100 example, 40 is not 100, so the next candidate is
                            ' tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early Return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace, or when no existing one matched
            ' byte for byte. The dataset schema is added so the wildcard type above can be
            ' resolved against it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_StockAttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_StockAttributeRow)
        
        ''' <summary>
        ''' The column fields cache the DataColumn objects so property access needs no name lookup.
        ''' They stay Nothing until InitClass or InitVars assigns them.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnLimitType As Global.System.Data.DataColumn
        
        Private columnAttribute As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Used for a brand-new table. BeginInit and EndInit bracket InitClass so the table is in
        ''' initialization mode while its columns and constraints are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Limit_StockAttribute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table, and copies no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when the source overrides its own
        ''' DataSet's value, otherwise this table inherits from the DataSet it joins. The source
        ''' must belong to a DataSet, since that DataSet's settings are read. Locale is compared by
        ''' its culture-name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' The base constructor restores the columns from the serialized stream. InitVars then
        ''' rebinds the cached fields by name; calling InitClass here would try to add the columns a
        ''' second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached DataColumn objects, for use in expressions,
        ''' sorting or indexing by column. They return Nothing if neither InitClass nor InitVars has
        ''' run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttribute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows in the Deleted state.
        ''' Browsable(False) hides the property from designer property grids.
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_StockAttributeRow
            Get
                ' An index outside 0 to Count - 1 throws from the underlying Rows collection.
                Return CType(Me.Rows(index),_Limit_StockAttributeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only by the OnRow overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_StockAttributeRowChanging As _Limit_StockAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_StockAttributeRowChanged As _Limit_StockAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_StockAttributeRowDeleting As _Limit_StockAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_StockAttributeRowDeleted As _Limit_StockAttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
            ' The row must come from this table's NewRow and must not already be attached. A row
            ' whose key triple already exists raises ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_StockAttributeRow(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_StockAttributeRow
            Dim row_Limit_StockAttributeRow As _Limit_StockAttributeRow = CType(Me.NewRow,_Limit_StockAttributeRow)
            ' Values are positional and must follow InitClass's column order: qStockCode,
            ' LimitType, Attribute, KeyInDate, KeyInBy. For example, ("S1", "L1", "A", today,
            ' "user1") puts "S1" at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {qStockCode, LimitType, Attribute, KeyInDate, KeyInBy}
            row_Limit_StockAttributeRow.ItemArray = columnValuesArray
            ' The row is built fully before being added, so if Rows.Add rejects it, for example
            ' for a duplicate key, it is never attached to the table.
            Me.Rows.Add(row_Limit_StockAttributeRow)
            Return row_Limit_StockAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeLimitTypeAttribute(ByVal qStockCode As String, ByVal LimitType As String, ByVal Attribute As String) As _Limit_StockAttributeRow
            ' Searches the primary key set by Constraint1. Values must be given in key order
            ' (stock code, limit type, attribute), and the method returns Nothing when there is no
            ' match. String comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qStockCode, LimitType, Attribute}),_Limit_StockAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance and then gives it this
            ' table's schema. The copy's cached column fields therefore have to be rebound by name
            ' so they point at the copy's own columns, not this table's.
            Dim cln As _Limit_StockAttributeDataTable = CType(MyBase.Clone,_Limit_StockAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes base operations that construct new tables, such as Clone, produce this typed
            ' class instead of a plain DataTable.
            Return New _Limit_StockAttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and yields Nothing if that name is absent, so renaming
            ' a column in InitClass requires the same change here.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnLimitType = MyBase.Columns("LimitType")
            Me.columnAttribute = MyBase.Columns("Attribute")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these adds fixes the ordinal positions that the value-array overload of
            ' Add_Limit_StockAttributeRow relies on.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnLimitType = New Global.System.Data.DataColumn("LimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitType)
            Me.columnAttribute = New Global.System.Data.DataColumn("Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttribute)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' This is a composite primary key: only the whole triple must be unique. For example,
            ' ("S1", "A", "X") and ("S1", "B", "X") can coexist, but adding ("S1", "A", "X") a
            ' second time throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnLimitType, Me.columnAttribute}, true))
            Me.columnqStockCode.AllowDBNull = false
            ' Each key string column is capped at 50 characters, and each must be non-null before
            ' the row is added.
            Me.columnqStockCode.MaxLength = 50
            Me.columnLimitType.AllowDBNull = false
            Me.columnLimitType.MaxLength = 50
            Me.columnAttribute.AllowDBNull = false
            Me.columnAttribute.MaxLength = 50
            ' KeyInDate has no default value, so a row built through New_Limit_StockAttributeRow
            ' must set it before being added or the add fails. The value-array overload always
            ' supplies a Date.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_StockAttributeRow() As _Limit_StockAttributeRow
            ' Returns a detached typed row whose non-null columns are still empty. All five must
            ' be filled before the row is passed to Add_Limit_StockAttributeRow.
            Return CType(Me.NewRow,_Limit_StockAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base class for every row it creates, which is what lets Item and Find
            ' cast their results to the typed row.
            Return New _Limit_StockAttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Limit_StockAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The same pattern as the other table: base subscribers are notified first, then the
            ' typed event, with the row cast and the action passed through.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_StockAttributeRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_StockAttributeRowChanged(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed to the row. A handler that throws cancels the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_StockAttributeRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_StockAttributeRowChanging(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row has already entered the Deleted state here, so its current values can no
            ' longer be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_StockAttributeRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_StockAttributeRowDeleted(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_StockAttributeRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_StockAttributeRowDeleting(Me, New _Limit_StockAttributeRowChangeEvent(CType(e.Row,_Limit_StockAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_StockAttributeRow(ByVal row As _Limit_StockAttributeRow)
            ' Removes the row and accepts the change at once, leaving no pending delete for a
            ' later data-adapter update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
