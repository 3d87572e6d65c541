' Defines typed in-memory tables nested in the dsCALSAVOCompliance dataset: one holds veto stock
' rows keyed by stock code plus veto, the other holds fund group assignments. Each table builds
' its columns and rules once in InitClass and caches the column objects in fields; InitVars
' rebinds those fields by column name after cloning or deserialization. Generic row change and
' delete notifications are re-raised as events that carry the typed row. GetTypedTableSchema
' supplies the table's XML schema and adds the dataset schema to the caller's set unless a
' byte-identical copy is already there.
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    Partial Public Class _VetoStockDataTable
        Inherits TypedTableBase(Of _VetoStockRow)
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As _VetoStockRow
            Get
                ' The cast always succeeds because NewRowFromBuilder makes every row of this table
                ' a _VetoStockRow; an index outside 0 to Count-1 fails in Rows before the cast.
                Return CType(Me.Rows(index),_VetoStockRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_VetoStockRow(ByVal row As _VetoStockRow)
            ' The row must come from New_VetoStockRow on this table and must not already belong to
            ' a table; a duplicate stock code and veto pair, or a null in a required column, makes
            ' the add fail.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_VetoStockRow(ByVal VS_StockCode As String, ByVal VS_Veto As String, ByVal VS_Value As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _VetoStockRow
            ' NewRow goes through NewRowFromBuilder, so the row is typed but detached until it is
            ' added below.
            Dim row1 As _VetoStockRow = CType(Me.NewRow,_VetoStockRow)
            ' Value order must match the column order created in InitClass: stock code, veto,
            ' value, key-in by, key-in date.
            Dim columnValuesArray() As Object = New Object() {VS_StockCode, VS_Veto, VS_Value, KeyInBy, KeyInDate}
            row1.ItemArray = columnValuesArray
            ' Adding the same stock code and veto twice, for example "A1" and "V" on both calls,
            ' passes on the first add and throws a constraint error on the second because of the
            ' unique key.
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByVS_StockCodeVS_Veto(ByVal VS_StockCode As String, ByVal VS_Veto As String) As _VetoStockRow
            ' Rows.Find works only because InitClass makes the two columns the primary key; the
            ' values must be in key order, stock code then veto, and a missing match returns
            ' Nothing.
            Return CType(Me.Rows.Find(New Object() {VS_StockCode, VS_Veto}),_VetoStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema through CreateInstance but leaves this copy's
            ' column fields unset, so InitVars must rebind them before the clone is used.
            Dim cln As _VetoStockDataTable = CType(MyBase.Clone,_VetoStockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it copies the table, so copies keep this typed class
            ' instead of a plain DataTable.
            Return New _VetoStockDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by name, so these strings must match the names given in InitClass; a
            ' name with no matching column leaves its field as Nothing.
            Me.columnVS_StockCode = MyBase.Columns("VS_StockCode")
            Me.columnVS_Veto = MyBase.Columns("VS_Veto")
            Me.columnVS_Value = MyBase.Columns("VS_Value")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here sets the ItemArray order that
            ' Add_VetoStockRow relies on.
            Me.columnVS_StockCode = New DataColumn("VS_StockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVS_StockCode)
            Me.columnVS_Veto = New DataColumn("VS_Veto", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVS_Veto)
            Me.columnVS_Value = New DataColumn("VS_Value", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVS_Value)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final true makes stock code plus veto the primary key, which
            ' FindByVS_StockCodeVS_Veto depends on; no two rows may share that pair.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnVS_StockCode, Me.columnVS_Veto}, true))
            ' Stock code, veto and value reject nulls, and strings longer than their MaxLength are
            ' refused when assigned; KeyInBy is only length-limited, and KeyInDate allows nulls.
            Me.columnVS_StockCode.AllowDBNull = false
            Me.columnVS_StockCode.MaxLength = 50
            Me.columnVS_Veto.AllowDBNull = false
            Me.columnVS_Veto.MaxLength = 50
            Me.columnVS_Value.AllowDBNull = false
            Me.columnVS_Value.MaxLength = 100
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_VetoStockRow() As _VetoStockRow
            ' The returned row is detached; it joins the table only after it is passed to
            ' Add_VetoStockRow.
            Return CType(Me.NewRow,_VetoStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it creates a row, for NewRow and when loading data,
            ' which is what makes every row typed.
            Return New _VetoStockRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_VetoStockRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run first; the typed event is raised only when at least one handler is
            ' attached, and its row cast is valid because all rows are typed.
            MyBase.OnRowChanged(e)
            If (Not (Me._VetoStockRowChangedEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowChanged(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so a handler that throws stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me._VetoStockRowChangingEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowChanging(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is marked deleted, with the same typed wrapping as the other
            ' notifications.
            MyBase.OnRowDeleted(e)
            If (Not (Me._VetoStockRowDeletedEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowDeleted(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a deletion takes effect; a handler that throws stops it.
            MyBase.OnRowDeleting(e)
            If (Not (Me._VetoStockRowDeletingEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowDeleting(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_VetoStockRow(ByVal row As _VetoStockRow)
            ' Rows.Remove takes the row out of the table entirely, so no deleted-row state is kept
            ' for later saving.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a schema type whose content is any number of XML Schema elements plus one
            ' required diffgram element, with fixed attributes naming the dataset namespace and
            ' this table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set means exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_VetoStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is compared with the
            ' dataset schema byte by byte so an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so its length reflects only that
                        ' schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only streams of equal length can match; a 1200-byte and a 1180-byte
                        ' schema are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, and the loop stops at the first
                            ' differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the type is
                            ' returned and the set is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path, including the early return for a
                    ' matching schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matches byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)
        
        ''' <summary>
        ''' Column objects are cached in these fields so typed accessors avoid name lookups; the
        ''' deserialization constructor refills them through InitVars.
        ''' </summary>
        Private columnqFundGrpCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set first, and BeginInit and EndInit wrap InitClass so the column
            ' and rule setup is applied as one initialization.
            Me.TableName = "_Limit_FundGrpAssignCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the source's dataset are copied, so values inherited
            ' from the dataset keep following it; a source table with no dataset fails here with a
            ' null reference.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so only a culture name that differs from
            ' the dataset's is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the dataset's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, then
            ' InitVars rebinds the cached column fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
            Get
                ' The column properties return the cached fields, so they are Nothing until
                ' InitClass or InitVars has run.
                Return Me.columnqFundGrpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpAssignCalsavoRow
            Get
                ' The cast relies on every row of this table being a
                ' _Limit_FundGrpAssignCalsavoRow; an out-of-range index fails in Rows.
                Return CType(Me.Rows(index),_Limit_FundGrpAssignCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events carry the typed row and the action taken; the Changing and Deleting events
        ''' fire before the change takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowChanging As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowChanged As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowDeleting As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
