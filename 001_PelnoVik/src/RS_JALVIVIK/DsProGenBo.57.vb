' Continues the typed DataSet DsProGenBo with two table classes: the end of
' sp_UpdateStockCodeDataTable and all of LorvoVexCashFXAvgCostHstDataTable. Each table turns the
' base DataTable row notifications into typed events, and those events fire only when a handler is
' attached. GetTypedTableSchema gives XML serialization a schema type for the table and adds the
' DataSet's own schema to the caller's set, unless a byte-identical copy is already there. The
' LorvoVex table has five non-null columns with a composite primary key on ValueDate, qFundCode
' and UnitCurrency, and Find relies on that key. The public constructor builds the columns through
' InitClass, while deserialization and Clone call InitVars to rebind the cached column fields by
' name.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_UpdateStockCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)
        
        ''' <summary>
        ''' Calls the base first so DataTable and DataSet processing of the change finishes before
        ''' typed listeners run. The cast assumes every row in this table is an
        ''' sp_UpdateStockCodeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' sp_UpdateStockCodeRowChangedEvent is the backing field VB generates for the event,
            ' and it is Nothing while no handler is attached. Testing it first means no event-args
            ' object is built when nobody listens.
            If (Not (Me.sp_UpdateStockCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UpdateStockCodeRowChanged(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. An exception thrown by a typed handler propagates out
        ''' of the row operation that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UpdateStockCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateStockCodeRowChanging(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. The handler receives the same row object, now
        ''' in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UpdateStockCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UpdateStockCodeRowDeleted(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion. As with OnRowChanging, a handler exception propagates to the code
        ''' that called Delete or Remove.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UpdateStockCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UpdateStockCodeRowDeleting(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts as Delete followed by AcceptChanges. The row leaves the table at once
        ''' and no pending deletion is kept for a later update pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the schema provider for XML serialization. It returns a complex type whose
        ''' content is lax wildcards, with the real table layout carried by the DataSet schema that
        ''' this method ensures is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is built only to read its Namespace and its serializable schema.
            ' It holds no rows.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' is where DataSet row data and row states are written.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader tie the wildcard
            ' content back to this DataSet and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UpdateStockCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a comparison
            ' needed. Otherwise the method goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. Each existing schema is
                    ' then written into s2, which is emptied with SetLength(0) before every pass.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte scan
                        ' runs only when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of unequal bytes. For example, two 800-byte schemas that
                            ' agree throughout leave s1.Position at 800.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the existing schema
                            ' is reused and the DataSet schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexCashFXAvgCostHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
        
        ''' <summary>
        ''' The five column fields back the Column properties. InitClass fills them for a new table,
        ''' and InitVars rebinds them by name after deserialization or Clone.
        ''' </summary>
        Private columnValueDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' qFundCode is capped at 15 characters by InitClass. A longer string raises
        ''' ArgumentException when it is assigned to a row.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UnitCurrency is capped at 3 characters. For example, assigning "ABCD" fails with
        ''' ArgumentException before the row can join the table.
        ''' </summary>
        Private columnUnitCurrency As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Units and AvgCostFC are Decimal columns that reject DBNull.
        ''' </summary>
        Private columnUnits As Global.System.Data.DataColumn
        
        Private columnAvgCostFC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass. BeginInit and EndInit bracket the column and
        ''' constraint setup so it is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexCashFXAvgCostHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another DataTable but builds no columns, so the column
        ''' fields stay Nothing until InitVars runs. table.DataSet must not be Nothing, or the
        ''' comparisons below throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A value the source merely inherited stays inherited here as
            ' well.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object reference.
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
        ''' The base constructor rebuilds the columns from the serialized data. InitVars then points
        ''' the cached fields at those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AvgCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value is simply the
        ''' number of rows in Rows, including rows in the Deleted state.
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
        ''' An index outside 0 to Count-1 throws from the Rows collection. The cast holds because
        ''' rows are created through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexCashFXAvgCostHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexCashFXAvgCostHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the On-overrides below, and each only when it
        ''' has at least one handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexCashFXAvgCostHstRowChanging As LorvoVexCashFXAvgCostHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexCashFXAvgCostHstRowChanged As LorvoVexCashFXAvgCostHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexCashFXAvgCostHstRowDeleting As LorvoVexCashFXAvgCostHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexCashFXAvgCostHstRowDeleted As LorvoVexCashFXAvgCostHstRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewLorvoVexCashFXAvgCostHstRow on this table. A row that
        ''' already belongs to a table is rejected by Rows.Add, and a duplicate key raises
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The array order must match the column order
        ''' set up in InitClass: ValueDate, qFundCode, UnitCurrency, Units, AvgCostFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexCashFXAvgCostHstRow(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String, ByVal Units As Decimal, ByVal AvgCostFC As Decimal) As LorvoVexCashFXAvgCostHstRow
            Dim rowLorvoVexCashFXAvgCostHstRow As LorvoVexCashFXAvgCostHstRow = CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
            Dim columnValuesArray() As Object = New Object() {ValueDate, qFundCode, UnitCurrency, Units, AvgCostFC}
            ' ItemArray checks types and MaxLength while the row is still detached. If a value is
            ' rejected, nothing is added to the table.
            rowLorvoVexCashFXAvgCostHstRow.ItemArray = columnValuesArray
            ' Adding a second row with the same ValueDate, qFundCode and UnitCurrency, for example
            ' the same date with "F1" and "ABC" twice, fails here with ConstraintException from
            ' Constraint1.
            Me.Rows.Add(rowLorvoVexCashFXAvgCostHstRow)
            Return rowLorvoVexCashFXAvgCostHstRow
        End Function
        
        ''' <summary>
        ''' Looks up by primary key. The three values must be passed in key order, and Nothing is
        ''' returned when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateqFundCodeUnitCurrency(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String) As LorvoVexCashFXAvgCostHstRow
            Return CType(Me.Rows.Find(New Object() {ValueDate, qFundCode, UnitCurrency}),LorvoVexCashFXAvgCostHstRow)
        End Function
        
        ''' <summary>
        ''' After MyBase.Clone, InitVars rebinds the cached fields to the clone's own columns by
        ''' name. Without this step, the clone's Column properties would not refer to its own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LorvoVexCashFXAvgCostHstDataTable = CType(MyBase.Clone,LorvoVexCashFXAvgCostHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty instance, for example during
        ''' Clone. Going through the public constructor gives the instance the full typed schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexCashFXAvgCostHstDataTable()
        End Function
        
        ''' <summary>
        ''' The lookups are by column name, and a name that is not found yields Nothing. Renaming a
        ''' column in InitClass without changing the name here leaves the matching property
        ''' returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnitCurrency = MyBase.Columns("UnitCurrency")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnAvgCostFC = MyBase.Columns("AvgCostFC")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added sets their index order. ItemArray in
        ''' AddLorvoVexCashFXAvgCostHstRow depends on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitCurrency = New Global.System.Data.DataColumn("UnitCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCurrency)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnAvgCostFC = New Global.System.Data.DataColumn("AvgCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCostFC)
            ' The final True makes Constraint1 the primary key on ValueDate, qFundCode and
            ' UnitCurrency. FindByValueDateqFundCodeUnitCurrency depends on this key, and
            ' duplicate key values raise ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqFundCode, Me.columnUnitCurrency}, true))
            ' Every column rejects DBNull and none has a default. A row from
            ' NewLorvoVexCashFXAvgCostHstRow therefore needs all five values set before it is added.
            Me.columnValueDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' 15 is enforced on assignment to the column. Strings of any length up to 15 are
            ' accepted.
            Me.columnqFundCode.MaxLength = 15
            Me.columnUnitCurrency.AllowDBNull = false
            Me.columnUnitCurrency.MaxLength = 3
            Me.columnUnits.AllowDBNull = false
            Me.columnAvgCostFC.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The cast succeeds because NewRow builds rows through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexCashFXAvgCostHstRow() As LorvoVexCashFXAvgCostHstRow
            ' The row is created detached. It joins the table only through
            ' AddLorvoVexCashFXAvgCostHstRow.
            Return CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
        End Function
        
        ''' <summary>
        ''' NewRow and row loading call this hook, so every row in this table is a
        ''' LorvoVexCashFXAvgCostHstRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LorvoVexCashFXAvgCostHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it creates, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexCashFXAvgCostHstRow)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as the other table: the base runs first, then the typed Changed
        ''' event is raised with the row and its DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexCashFXAvgCostHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexCashFXAvgCostHstRowChanged(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. A handler exception propagates out of the row
        ''' operation that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexCashFXAvgCostHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexCashFXAvgCostHstRowChanging(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed to handlers is already in the Deleted state, so reading its current
        ''' values there throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexCashFXAvgCostHstRowDeleted(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexCashFXAvgCostHstRowDeleting(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright through Rows.Remove, which acts as Delete plus AcceptChanges.
        ''' No pending deletion is left for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
