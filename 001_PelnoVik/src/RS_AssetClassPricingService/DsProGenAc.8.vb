' Typed DataSet code that defines two strongly typed DataTable classes for asset-class pool data:
' one describing pool detail figures and one holding per-pool price values keyed by pool and date.
' Column objects are built once and stored in private fields, and InitVars re-binds those fields
' by column name after deserialization or cloning, so field and column names must stay in step.
' Row change and delete notifications pass through the base DataTable first and are then re-raised
' as typed events carrying the typed row. A shared schema-provider method builds an XML schema
' type for the table and adds the enclosing DataSet's schema to the caller's schema set, unless an
' identical copy is already there. Option Strict Off allows implicit narrowing conversions and
' late binding throughout.
Option Strict Off
Option Explicit On


Namespace RS_AssetClassPricingService
Partial Public Class DsProGenAc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetACPoolDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetACPoolDetailsRow)
        
        ''' <summary>
        ''' Creates the ten columns in a fixed order, and that order sets each value's position in a
        ''' row's ItemArray. The name strings given here are the keys that later by-name lookups in
        ''' MyBase.Columns must use. All columns are created with a Nothing expression, so they hold
        ''' stored values and are not computed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPools = New Global.System.Data.DataColumn("Pools", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPools)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnPoolValue = New Global.System.Data.DataColumn("PoolValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoolValue)
            Me.columnMarketValue = New Global.System.Data.DataColumn("MarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValue)
            Me.columnCashValue = New Global.System.Data.DataColumn("CashValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValue)
            Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapital)
            Me.columnTotPoolTV = New Global.System.Data.DataColumn("TotPoolTV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotPoolTV)
            Me.columnPoolRatio = New Global.System.Data.DataColumn("PoolRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoolRatio)
            Me.columnPoolPrice = New Global.System.Data.DataColumn("PoolPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoolPrice)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            ' Pools and qFundCode are the only required columns. Assigning DBNull to either raises
            ' an exception, as does a string longer than 15 characters.
            Me.columnPools.AllowDBNull = false
            Me.columnPools.MaxLength = 15
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' The eight numeric columns are marked read-only, so assigning them through a row that
            ' is already in the table raises an exception. Their values have to arrive by loading
            ' the table, for example with a data adapter Fill.
            Me.columnPoolValue.ReadOnly = true
            Me.columnMarketValue.ReadOnly = true
            Me.columnCashValue.ReadOnly = true
            Me.columnCapital.ReadOnly = true
            Me.columnTotPoolTV.ReadOnly = true
            Me.columnPoolRatio.ReadOnly = true
            Me.columnPoolPrice.ReadOnly = true
            Me.columnUnit.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetACPoolDetailsRow() As sp_GetACPoolDetailsRow
            ' NewRow goes through the NewRowFromBuilder override below, so the cast always
            ' succeeds. The row comes back detached and must still be added to Rows before the
            ' table holds it.
            Return CType(Me.NewRow,sp_GetACPoolDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this for every row it creates, including rows made during
            ' Fill and Load. That is why every cast of a row in this table to
            ' sp_GetACPoolDetailsRow is valid.
            Return New sp_GetACPoolDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it when it builds row
            ' arrays.
            Return GetType(sp_GetACPoolDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event see the change
            ' before handlers on the typed event.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of a VB event is Nothing when no handler is attached, so
            ' the typed argument object is only allocated when someone is listening.
            If (Not (Me.sp_GetACPoolDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetACPoolDetailsRowChanged(Me, New sp_GetACPoolDetailsRowChangeEvent(CType(e.Row,sp_GetACPoolDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering as the change notification: base RowChanging handlers run first, and
            ' any exception thrown there stops the typed event from being raised.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetACPoolDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetACPoolDetailsRowChanging(Me, New sp_GetACPoolDetailsRowChangeEvent(CType(e.Row,sp_GetACPoolDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked deleted. The typed wrapper still carries that row,
            ' but reading its current values would fail, so handlers should rely only on the
            ' action or the original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetACPoolDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetACPoolDetailsRowDeleted(Me, New sp_GetACPoolDetailsRowChangeEvent(CType(e.Row,sp_GetACPoolDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, so handlers can still read the row's
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetACPoolDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetACPoolDetailsRowDeleting(Me, New sp_GetACPoolDetailsRowChangeEvent(CType(e.Row,sp_GetACPoolDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetACPoolDetailsRow(ByVal row As sp_GetACPoolDetailsRow)
            ' Rows.Remove deletes the row and accepts the change in one step. The row leaves the
            ' table entirely and no pending delete remains for an adapter update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Used as the XmlSchemaProvider hook: it returns the complex type describing this
            ' table and, as a side effect, makes sure the whole DataSet schema is present in xs. A
            ' fresh DsProGenAc is created here only to read its namespace and serializable schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsProGenAc = New DsProGenAc
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, with
            ' Decimal.MaxValue standing in for unbounded, so an inline schema may appear. Lax
            ' processing validates those elements only where a declaration exists.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' is the format the DataSet uses when it serializes rows together with their change
            ' state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes tie the emitted type to this
            ' DataSet's namespace and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetACPoolDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the target namespace, each one is serialized
            ' and compared byte for byte with the DataSet schema. A match means the schema is
            ' already registered, so the type is returned without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema, so it is truncated before each
                        ' write to keep bytes from an earlier candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop only
                        ' runs on equal lengths and both positions are rewound first.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' end of s1 or at the first unequal pair. Example: with two 10-byte
                            ' streams that first differ at the third byte, the loop stops with
                            ' s1.Position at 3, not 10, so this candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not in the set yet or when no stored schema matched
            ' byte for byte. The DataSet schema is then added and the same complex type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAACPoolPriceCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAACPoolPriceCalsavoRow)
        
        ''' <summary>
        ''' Each column field starts as Nothing and is filled from MyBase.Columns by name in
        ''' InitVars. Every typed accessor and column property reads these fields, so a field left
        ''' unbound makes those accessors return Nothing.
        ''' </summary>
        Private columnqPoolID As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before initialization, and BeginInit and EndInit bracket
            ' InitClass so the column setup is applied as one initialization step.
            Me.TableName = "BoAAAACPoolPriceCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table. The argument must belong to
        ''' a DataSet, because table.DataSet is dereferenced for every comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's settings, so a table that matched its DataSet keeps inheriting those
            ' values. Locales are compared by their culture name string.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. Columns are not copied here,
            ' so the column fields stay Nothing until InitVars runs.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the columns from the serialized data. InitVars then
            ' re-points the private fields at those new column objects; without it, every column
            ' property would return Nothing after deserialization.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property only returns the field bound by InitVars and performs no lookup of
        ''' its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPoolID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueDate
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
        
        ''' <summary>
        ''' Gives the same number as Rows.Count. Browsable(false) hides it from designer property
        ''' grids.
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACPoolPriceCalsavoRow
            Get
                ' An index outside 0 to Count-1 raises the row collection's out-of-range
                ' exception. The cast is valid because rows in this table are of the typed row
                ' class.
                Return CType(Me.Rows(index),BoAAAACPoolPriceCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACPoolPriceCalsavoRowChanging As BoAAAACPoolPriceCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACPoolPriceCalsavoRowChanged As BoAAAACPoolPriceCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACPoolPriceCalsavoRowDeleting As BoAAAACPoolPriceCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAACPoolPriceCalsavoRowDeleted As BoAAAACPoolPriceCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAACPoolPriceCalsavoRow(ByVal row As BoAAAACPoolPriceCalsavoRow)
            ' Adds a row created from this table. A row that already belongs to a table, or that
            ' breaks a constraint such as a duplicate key, raises an exception and is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAACPoolPriceCalsavoRow(ByVal qPoolID As String, ByVal ValueDate As Date, ByVal CashPool As Double, ByVal Pool2 As Double, ByVal Pool3 As Double, ByVal Pool4 As Double, ByVal Pool5 As Double, ByVal Pool6 As Double, ByVal Pool7 As Double, ByVal Pool8 As Double, ByVal Pool9 As Double, ByVal Pool10 As Double, ByVal ExtraPool As String) As BoAAAACPoolPriceCalsavoRow
            ' The array order must match the column order exactly, from qPoolID through ExtraPool,
            ' which is 13 values. Assigning ItemArray converts each value to its column type, and
            ' Rows.Add then enforces constraints.
            Dim rowBoAAAACPoolPriceCalsavoRow As BoAAAACPoolPriceCalsavoRow = CType(Me.NewRow,BoAAAACPoolPriceCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qPoolID, ValueDate, CashPool, Pool2, Pool3, Pool4, Pool5, Pool6, Pool7, Pool8, Pool9, Pool10, ExtraPool}
            rowBoAAAACPoolPriceCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAACPoolPriceCalsavoRow)
            Return rowBoAAAACPoolPriceCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPoolIDValueDate(ByVal qPoolID As String, ByVal ValueDate As Date) As BoAAAACPoolPriceCalsavoRow
            ' Rows.Find needs a primary key made of qPoolID and ValueDate in that order; with no
            ' primary key it raises an exception. It returns Nothing when no row matches. Example:
            ' Find with a pool ID and a date returns the single row whose key equals that pair.
            Return CType(Me.Rows.Find(New Object() {qPoolID, ValueDate}),BoAAAACPoolPriceCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema,
            ' but not these private fields. InitVars is therefore required, or the clone's column
            ' properties would return Nothing.
            Dim cln As BoAAAACPoolPriceCalsavoDataTable = CType(MyBase.Clone,BoAAAACPoolPriceCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed class. Without it, the cast in Clone
            ' would fail.
            Return New BoAAAACPoolPriceCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name and returns Nothing when the table has no such
            ' column. Renaming a column therefore also requires the matching string here to
            ' change.
            Me.columnqPoolID = MyBase.Columns("qPoolID")
            Me.columnValueDate = MyBase.Columns("ValueDate")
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
        End Sub
        
    End Class
    
End Class
End Namespace
