' Defines typed DataTable classes inside the dsCALSAVOCompliance DataSet: a stock-code/veto table
' holding a value plus who keyed it in and when, and a fund-group assignment table with fund group
' code, fund code, entry date and entry user. Rows are created through NewRow, which reaches
' NewRowFromBuilder, so every row these tables produce is the typed row class that Item, Find and
' the events cast to. Column fields are bound either by InitClass while a table's schema is built
' or by InitVars after cloning or deserialization, and the typed column members rely on one of
' them having run. The base row notifications are re-raised as typed events only when a handler is
' attached. GetTypedTableSchema adds the DataSet schema to a schema set unless a byte-identical
' copy is already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits DataSet
    
    Partial Public Class _VetoStockDataTable
        Inherits TypedTableBase(Of _VetoStockRow)
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted,
        ''' so it can exceed the number of live rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Position-based access into Rows; an index outside 0 to Count-1 throws, and the cast
        ''' holds because NewRowFromBuilder only creates _VetoStockRow instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _VetoStockRow
            Get
                Return CType(Me.Rows(index),_VetoStockRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events re-raised by the On* overrides below, carrying the row already cast to
        ''' _VetoStockRow together with the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _VetoStockRowChanging As _VetoStockRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _VetoStockRowChanged As _VetoStockRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _VetoStockRowDeleting As _VetoStockRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _VetoStockRowDeleted As _VetoStockRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and be detached; a duplicate stock code and
        ''' veto pair fails Constraint1, and a missing stock code, veto or value fails the non-null
        ''' rules set in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_VetoStockRow(ByVal row As _VetoStockRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order built in
        ''' InitClass: stock code, veto, value, key-in user, key-in date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_VetoStockRow(ByVal VS_StockCode As String, ByVal VS_Veto As String, ByVal VS_Value As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _VetoStockRow
            Dim _VetoStockRowWithFK As _VetoStockRow = CType(Me.NewRow,_VetoStockRow)
            Dim columnValuesArray() As Object = New Object() {VS_StockCode, VS_Veto, VS_Value, KeyInBy, KeyInDate}
            ' ItemArray is set while the row is still detached, so a value that breaks MaxLength
            ' or AllowDBNull throws here and nothing is added to the table.
            _VetoStockRowWithFK.ItemArray = columnValuesArray
            Me.Rows.Add(_VetoStockRowWithFK)
            Return _VetoStockRowWithFK
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set by Constraint1, so the arguments must be in
        ''' key order, stock code then veto; it returns Nothing when no row has that pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByVS_StockCodeVS_Veto(ByVal VS_StockCode As String, ByVal VS_Veto As String) As _VetoStockRow
            Return CType(Me.Rows.Find(New Object() {VS_StockCode, VS_Veto}),_VetoStockRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows; InitVars then binds this instance's
        ''' column fields to the copy's own columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _VetoStockDataTable = CType(MyBase.Clone,_VetoStockDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy build an instance of this typed class, which is what makes
        ''' the cast in Clone succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _VetoStockDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVS_StockCode = MyBase.Columns("VS_StockCode")
            Me.columnVS_Veto = MyBase.Columns("VS_Veto")
            Me.columnVS_Value = MyBase.Columns("VS_Value")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            ' The final True makes this composite unique constraint the table's primary key, so
            ' each stock code and veto pair appears at most once and Find can use it.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnVS_StockCode, Me.columnVS_Veto}, true))
            ' Stock code, veto and value must all be present; assigning a string longer than the
            ' MaxLength given here throws.
            Me.columnVS_StockCode.AllowDBNull = false
            Me.columnVS_StockCode.MaxLength = 50
            Me.columnVS_Veto.AllowDBNull = false
            Me.columnVS_Veto.MaxLength = 50
            Me.columnVS_Value.AllowDBNull = false
            Me.columnVS_Value.MaxLength = 100
            ' KeyInBy may be null but is capped at 50 characters, while KeyInDate has neither a
            ' null rule nor a length limit.
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; fill the three required columns before
        ''' passing it to Add_VetoStockRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_VetoStockRow() As _VetoStockRow
            Return CType(Me.NewRow,_VetoStockRow)
        End Function
        
        ''' <summary>
        ''' Invoked by NewRow and by loading, so every row in this table is a _VetoStockRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _VetoStockRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_VetoStockRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so plain RowChanged subscribers see the change before typed
        ''' subscribers; the null check skips creating event arguments when nobody has subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._VetoStockRowChangedEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowChanged(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._VetoStockRowChangingEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowChanging(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time Deleted fires, the row's current values are gone and reading them throws, so
        ''' handlers needing the data should use the Deleting event instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._VetoStockRowDeletedEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowDeleted(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row's values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._VetoStockRowDeletingEvent) Is Nothing) Then
                RaiseEvent _VetoStockRowDeleting(Me, New _VetoStockRowChangeEvent(CType(e.Row,_VetoStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright, unlike row.Delete, which marks
        ''' it Deleted so the change can be sent back to a data source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_VetoStockRow(ByVal row As _VetoStockRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Gives XML serialization a complex type whose content is any number of schema elements
        ''' followed by a diffgram element, with fixed attributes naming the DataSet namespace and
        ''' this table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is made here only to read its namespace and schema, not to
            ' hold data.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Zero up to an unbounded number of elements from the XML Schema namespace, validated
            ' laxly, so the inline schema is optional.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one element from the DataSet diffgram namespace, with no MaxOccurs set, so
            ' it carries the row data itself.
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
            ' Even if the schema set already holds this target namespace, the schema is added
            ' unless one of the schemas there serializes to exactly the same bytes.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for every candidate, so it is emptied before
                        ' each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match, so their bytes are
                        ' not compared.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first differing byte
                            ' or at the end of s1; only reaching the end means the two schemas are
                            ' identical.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already registered, so the type is returned
                            ' without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return and on exceptions alike, so both memory streams are
                    ' always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte,
            ' so a differing schema with the same namespace ends up alongside the existing one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
        Inherits TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)
        
        ''' <summary>
        ''' Cached column references returned by the ...Column properties, so callers avoid repeated
        ''' lookups by name.
        ''' </summary>
        Private columnqFundGrpCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' InitClass runs between BeginInit and EndInit, so the schema is set up as one
            ' initialization step before the table is used.
            MyBase.New
            Me.TableName = "_Limit_FundGrpAssignCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, not columns or rows; table.DataSet must not be
        ''' Nothing, since each check reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its DataSet, so otherwise the new table inherits from whichever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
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
        ''' The base constructor restores columns and rows from the serialized data, and InitVars
        ''' then re-binds the cached column fields by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, which is Nothing until the schema has been built or re-bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundGrpCodeColumn() As DataColumn
            Get
                Return Me.columnqFundGrpCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        ''' Includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast assumes every row in Rows is the typed row class; an index outside 0 to Count-1
        ''' throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpAssignCalsavoRow
            Get
                Return CType(Me.Rows(index),_Limit_FundGrpAssignCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared with the same typed handler as the table's other row events, so subscribers
        ''' receive the row as _Limit_FundGrpAssignCalsavoRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowChanging As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowChanged As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpAssignCalsavoRowDeleting As _Limit_FundGrpAssignCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
