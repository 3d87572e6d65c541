' Defines two strongly typed DataTable classes nested in the DsProGenAc DataSet. One holds a
' single Decimal column named GAV. The other holds rows keyed by ValueDate and uFundCode, with
' CashPool, Pool2 through Pool10, ExtraPool, KeyInDate and KeyInBy columns. Each table caches its
' DataColumn objects in private fields; InitVars re-reads them by name after cloning or
' deserialization, and the typed accessors read those fields, so they must be bound before use.
' Base row notifications are forwarded as typed events, and GetTypedTableSchema describes the
' table to XML serialization while adding the DataSet schema to the caller's schema set at most
' once per identical copy.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetUFundGAVDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetUFundGAVRow)
            
            ''' <summary>
            ''' Appends a row the caller already built with Newsp_GetUFundGAVRow and filled in;
            ''' Rows.Add rejects a row that already belongs to a table and enforces any constraints
            ''' when the row joins.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetUFundGAVRow(ByVal row As sp_GetUFundGAVRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call: NewRow gives a typed detached row, ItemArray
            ''' assigns the values in column order, and Rows.Add attaches it and fires the row
            ''' events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetUFundGAVRow(ByVal GAV As Decimal) As sp_GetUFundGAVRow
                Dim rowsp_GetUFundGAVRow As sp_GetUFundGAVRow = CType(Me.NewRow,sp_GetUFundGAVRow)
                ' The array order must match the column order; with one column this is just GAV,
                ' so a column added before GAV would shift the value into the wrong slot.
                Dim columnValuesArray() As Object = New Object() {GAV}
                rowsp_GetUFundGAVRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetUFundGAVRow)
                Return rowsp_GetUFundGAVRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained through
            ''' CreateInstance, and the columns in that copy are not the ones this table's fields
            ''' point to. InitVars rebinds the fields by name so the clone's column properties refer
            ''' to its own columns and not to this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GetUFundGAVDataTable = CType(MyBase.Clone,sp_GetUFundGAVDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy machinery create this typed class instead of a plain
            ''' DataTable, which is what makes the cast in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetUFundGAVDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the cached field to an existing column by name instead of creating one, so it
            ''' suits instances whose schema already exists. If no column is named GAV, the indexer
            ''' returns Nothing and the field stays Nothing until first use fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnGAV = MyBase.Columns("GAV")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a fresh table: one Decimal column named GAV, with no
            ''' namespace, written to XML as an element. Running it twice on the same instance would
            ''' throw, because a second column with the same name is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGAV)
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it joins Rows only after it is
            ''' passed to Addsp_GetUFundGAVRow, and until then no row events fire for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetUFundGAVRow() As sp_GetUFundGAVRow
                Return CType(Me.NewRow,sp_GetUFundGAVRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this hook, so every row this table creates is an sp_GetUFundGAVRow,
            ''' which is why the casts elsewhere in this class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetUFundGAVRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type the base uses when it builds typed row arrays for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetUFundGAVRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so handlers on the plain RowChanged event run, then raises the
            ''' typed event with e.Row cast to the typed row and the same action, such as Add or
            ''' Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event-suffixed field is the delegate VB keeps behind the typed event;
                ' testing it for Nothing skips building event args when nobody is subscribed.
                If (Not (Me.sp_GetUFundGAVRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetUFundGAVRowChanged(Me, New sp_GetUFundGAVRowChangeEvent(CType(e.Row,sp_GetUFundGAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the before-change notification the same way; an exception thrown by a
            ''' handler propagates to the code making the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetUFundGAVRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetUFundGAVRowChanging(Me, New sp_GetUFundGAVRowChangeEvent(CType(e.Row,sp_GetUFundGAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row is marked Deleted, so handlers that read its current values will
            ''' throw; they must ask for the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetUFundGAVRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetUFundGAVRowDeleted(Me, New sp_GetUFundGAVRowChangeEvent(CType(e.Row,sp_GetUFundGAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, while the row's current values can still be
            ''' read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetUFundGAVRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetUFundGAVRowDeleting(Me, New sp_GetUFundGAVRowChangeEvent(CType(e.Row,sp_GetUFundGAVRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ''' delete remains for AcceptChanges or an adapter update; row.Delete keeps one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetUFundGAVRow(ByVal row As sp_GetUFundGAVRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table: a sequence of any number of XML Schema
            ''' elements (the inline schema) followed by one diffgram element, plus fixed namespace
            ''' and tableTypeName attributes. It also makes sure xs holds the DataSet's own schema,
            ''' adding it only if no byte-identical copy is already present for that namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A scratch DsProGenAc supplies both the namespace for the fixed attribute and the
                ' full DataSet schema compared and added below.
                Dim ds As DsProGenAc = New DsProGenAc()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema elements be absent
                ' or repeated; Lax processing validates them only where a matching schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed values pin the namespace attribute to the DataSet's namespace and
                ' tableTypeName to this class name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetUFundGAVDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Content is compared only when xs already holds a schema for the same target
                ' namespace; otherwise the code goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, including on the early Return
                    ' from inside the loop.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each existing schema for the namespace is written into s2. SetLength(0)
                        ' empties the buffer first so a shorter schema does not leave bytes from a
                        ' previous one.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first so the byte scan runs only on same-size
                            ' candidates; for example, a 2,000-byte s1 against a 1,998-byte s2 is
                            ' skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first pair that differs; both positions advance
                                ' together, so they stay aligned.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as an identical schema already
                                ' in xs, so the type is returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte;
                ' dsSchema is added so xs holds the DataSet schema alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAACAssetUnitHoldingHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACAssetUnitHoldingHstRow)
            
            ''' <summary>
            ''' Cached references to this table's fifteen columns, listed in the same order as the
            ''' values array in the add overload. The constructor fills them through InitClass, and
            ''' InitVars refills them after cloning or deserialization.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnuFundCode As Global.System.Data.DataColumn
            
            Private columnCashPool As Global.System.Data.DataColumn
            
            Private columnPool2 As Global.System.Data.DataColumn
            
            Private columnPool3 As Global.System.Data.DataColumn
            
            Private columnPool4 As Global.System.Data.DataColumn
            
            Private columnPool5 As Global.System.Data.DataColumn
            
            Private columnPool6 As Global.System.Data.DataColumn
            
            Private columnPool7 As Global.System.Data.DataColumn
            
            Private columnPool8 As Global.System.Data.DataColumn
            
            Private columnPool9 As Global.System.Data.DataColumn
            
            Private columnPool10 As Global.System.Data.DataColumn
            
            Private columnExtraPool As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then wraps InitClass in BeginInit and EndInit so the columns
            ''' are built as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAACAssetUnitHoldingHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an untyped table, never its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ''' source's DataSet, so the rest keep inheriting from whatever DataSet holds this
            ''' table. The source table must belong to a DataSet, or reading table.DataSet throws
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name strings, so two CultureInfo objects that are
                ' both "en-US" count as equal and the Locale is left inherited.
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
            ''' Used by binary deserialization: the base rebuilds columns and rows from info, and
            ''' InitVars then binds the cached fields to those columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties below, returns the cached field, which is Nothing
            ''' until InitClass or InitVars has bound it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashPoolColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashPool
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool6Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool6
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool7Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool7
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool8Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool8
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool9Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool9
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool10Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPool10
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtraPoolColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtraPool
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
            ''' Counts every entry in Rows, including rows marked Deleted whose removal has not yet
            ''' been accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position, so an index outside 0 to Count-1 throws
            ''' IndexOutOfRangeException. Deleted rows still occupy their positions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACAssetUnitHoldingHstRow
                Get
                    Return CType(Me.Rows(index),BoAAAACAssetUnitHoldingHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, all
            ''' declared with BoAAAACAssetUnitHoldingHstRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACAssetUnitHoldingHstRowChanging As BoAAAACAssetUnitHoldingHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACAssetUnitHoldingHstRowChanged As BoAAAACAssetUnitHoldingHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACAssetUnitHoldingHstRowDeleting As BoAAAACAssetUnitHoldingHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACAssetUnitHoldingHstRowDeleted As BoAAAACAssetUnitHoldingHstRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller built and filled; Rows.Add enforces the table's
            ''' constraints, so a row that duplicates a unique key throws and is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAACAssetUnitHoldingHstRow(ByVal row As BoAAAACAssetUnitHoldingHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills all fifteen columns by position, so the arguments must follow the column order
            ''' ValueDate, uFundCode, CashPool, Pool2 to Pool10, ExtraPool, KeyInDate, KeyInBy.
            ''' Reordering the columns would misplace values or make the assignment fail on type
            ''' conversion. ExtraPool is a String although the other pool values are Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAACAssetUnitHoldingHstRow(ByVal ValueDate As Date, ByVal uFundCode As String, ByVal CashPool As Decimal, ByVal Pool2 As Decimal, ByVal Pool3 As Decimal, ByVal Pool4 As Decimal, ByVal Pool5 As Decimal, ByVal Pool6 As Decimal, ByVal Pool7 As Decimal, ByVal Pool8 As Decimal, ByVal Pool9 As Decimal, ByVal Pool10 As Decimal, ByVal ExtraPool As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAACAssetUnitHoldingHstRow
                Dim rowBoAAAACAssetUnitHoldingHstRow As BoAAAACAssetUnitHoldingHstRow = CType(Me.NewRow,BoAAAACAssetUnitHoldingHstRow)
                Dim columnValuesArray() As Object = New Object() {ValueDate, uFundCode, CashPool, Pool2, Pool3, Pool4, Pool5, Pool6, Pool7, Pool8, Pool9, Pool10, ExtraPool, KeyInDate, KeyInBy}
                rowBoAAAACAssetUnitHoldingHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoAAAACAssetUnitHoldingHstRow)
                Return rowBoAAAACAssetUnitHoldingHstRow
            End Function
            
            ''' <summary>
            ''' Rows.Find matches key values in key-column order, ValueDate then uFundCode, and
            ''' throws if the table has no primary key. It returns Nothing when no row matches, for
            ''' example a date with no entry for that fund code, so callers must check for Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateuFundCode(ByVal ValueDate As Date, ByVal uFundCode As String) As BoAAAACAssetUnitHoldingHstRow
                Return CType(Me.Rows.Find(New Object() {ValueDate, uFundCode}),BoAAAACAssetUnitHoldingHstRow)
            End Function
            
            ''' <summary>
            ''' Rebinds the cached column fields to the clone's own columns for the same reason as
            ''' the GAV table's Clone; without InitVars they would still point at this table's
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoAAAACAssetUnitHoldingHstDataTable = CType(MyBase.Clone,BoAAAACAssetUnitHoldingHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base Clone and Copy an instance of this typed class, so the cast in Clone
            ''' succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAACAssetUnitHoldingHstDataTable()
            End Function
            
            ''' <summary>
            ''' Binds every field by column name. A column missing or renamed in the schema leaves
            ''' its field Nothing without any error here, so the failure appears only when that
            ''' column property is first used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnCashPool = MyBase.Columns("CashPool")
                Me.columnPool2 = MyBase.Columns("Pool2")
                Me.columnPool3 = MyBase.Columns("Pool3")
                Me.columnPool4 = MyBase.Columns("Pool4")
                Me.columnPool5 = MyBase.Columns("Pool5")
                Me.columnPool6 = MyBase.Columns("Pool6")
                Me.columnPool7 = MyBase.Columns("Pool7")
                Me.columnPool8 = MyBase.Columns("Pool8")
                Me.columnPool9 = MyBase.Columns("Pool9")
                Me.columnPool10 = MyBase.Columns("Pool10")
                Me.columnExtraPool = MyBase.Columns("ExtraPool")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
