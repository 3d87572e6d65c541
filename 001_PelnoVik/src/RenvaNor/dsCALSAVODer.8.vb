' Defines two strongly typed tables of a DataSet: one keyed by stock code and period number with
' period dates, settlement date and coupon rate, and one that adds underlying code, event ID,
' trading days and several strike, knock-out and knock-in level columns. Each table caches its
' DataColumn objects in private fields; InitClass creates and registers them, and InitVars
' re-reads them by name after cloning or deserialization. Rows come from NewRow, which goes
' through NewRowFromBuilder, so every cast to the typed row class succeeds. Row change and delete
' notifications run the base DataTable handler first and then raise a typed event when a handler
' is attached. GetTypedTableSchema describes a table for XML serialization and adds the DataSet's
' schema to a schema set only when no byte-identical copy is already there.
Namespace RenvaNor
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerCouponEventMngtCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerCouponEventMngtCalsavoRow)
        
        ''' <summary>
        ''' Returns the cached column object instead of looking it up by name on each call. It stays
        ''' valid only while InitClass or InitVars has bound the field to a column that this table
        ''' still holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeriodNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementDate
            End Get
        End Property
        
        ''' <summary>
        ''' The column behind this accessor is typed Double and rejects DBNull, so every row must
        ''' carry a numeric coupon rate before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponRate
            End Get
        End Property
        
        ''' <summary>
        ''' The column behind this accessor is a non-null String limited to 50 characters by
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in the Rows collection. A row deleted with Delete stays counted, in
        ''' state Deleted, until AcceptChanges removes it.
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
        ''' Indexes by position in the Rows collection, not by key. An index outside 0 to Count - 1
        ''' throws from the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerCouponEventMngtCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDerCouponEventMngtCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handler, before the proposed change is applied.
        ''' The event argument carries the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCouponEventMngtCalsavoRowChanging As aaDerCouponEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCouponEventMngtCalsavoRowChanged As aaDerCouponEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values. The Deleted
        ''' event follows once the row is marked Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCouponEventMngtCalsavoRowDeleting As aaDerCouponEventMngtCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerCouponEventMngtCalsavoRowDeleted As aaDerCouponEventMngtCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' row must come from NewaaDerCouponEventMngtCalsavoRow of this table. A row that already
        ''' belongs to a table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerCouponEventMngtCalsavoRow(ByVal row As aaDerCouponEventMngtCalsavoRow)
            ' Rows.Add checks the table's constraints. A null in any non-null column, or a second
            ' row with the same qStockCode and PeriodNo pair, throws and leaves the table
            ' unchanged.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. For example, passing "ABC" and 3 as the first
        ''' two arguments gives a row found later by FindByqStockCodePeriodNo("ABC", 3). Calling it
        ''' again with "ABC" and 3 throws, because the two columns form the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerCouponEventMngtCalsavoRow(ByVal qStockCode As String, ByVal PeriodNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal SettlementDate As Date, ByVal CouponRate As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDerCouponEventMngtCalsavoRow
            Dim rowaaDerCouponEventMngtCalsavoRow As aaDerCouponEventMngtCalsavoRow = CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
            ' The array is assigned by position, so its order must match the order in which
            ' InitClass adds the columns: stock code, period, start, end, settlement, rate, key-in
            ' user, key-in date.
            Dim columnValuesArray() As Object = New Object() {qStockCode, PeriodNo, StartDate, EndDate, SettlementDate, CouponRate, KeyInBy, KeyInDate}
            rowaaDerCouponEventMngtCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked here, not when ItemArray is set, because the row is still
            ' detached at that point.
            Me.Rows.Add(rowaaDerCouponEventMngtCalsavoRow)
            Return rowaaDerCouponEventMngtCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass sets up with the unique constraint on
        ''' qStockCode and PeriodNo. The array must list the values in that key order. The result is
        ''' Nothing when no row matches, and the string part is compared according to the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodePeriodNo(ByVal qStockCode As String, ByVal PeriodNo As Integer) As aaDerCouponEventMngtCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qStockCode, PeriodNo}),aaDerCouponEventMngtCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh instance from CreateInstance. InitVars
        ''' then re-reads the columns by name, so the typed accessors point at the clone's own
        ''' columns rather than at column objects from before the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance returns this typed class.
            Dim cln As aaDerCouponEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerCouponEventMngtCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so that copies keep the typed class and its typed
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDerCouponEventMngtCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing column collection. A name that is not
        ''' present leaves its field Nothing, so any rename in InitClass must be repeated here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnPeriodNo = MyBase.Columns("PeriodNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnCouponRate = MyBase.Columns("CouponRate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Runs once from the constructor. The order of the Columns.Add calls sets the column
        ''' positions that ItemArray and the AddaaDerCouponEventMngtCalsavoRow overload depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnPeriodNo = New Global.System.Data.DataColumn("PeriodNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodNo)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnCouponRate = New Global.System.Data.DataColumn("CouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponRate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The last argument, true, makes this composite constraint the primary key. ("ABC", 1)
            ' and ("ABC", 2) can coexist, but a second ("ABC", 1) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnPeriodNo}, true))
            ' No column in this table has a default value and all of them reject DBNull, so a row
            ' from NewaaDerCouponEventMngtCalsavoRow must have every field set before it is added.
            Me.columnqStockCode.AllowDBNull = false
            ' Assigning a string longer than 50 characters to this column throws at assignment
            ' time.
            Me.columnqStockCode.MaxLength = 50
            Me.columnPeriodNo.AllowDBNull = false
            Me.columnStartDate.AllowDBNull = false
            Me.columnEndDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnCouponRate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and belongs to no collection until it is passed to
        ''' AddaaDerCouponEventMngtCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerCouponEventMngtCalsavoRow() As aaDerCouponEventMngtCalsavoRow
            ' Use this method rather than New on the row class, because the row must be built
            ' through the table's DataRowBuilder.
            Return CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce aaDerCouponEventMngtCalsavoRow. Every CType to that row type in this
        ''' class relies on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDerCouponEventMngtCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDerCouponEventMngtCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain DataTable.RowChanged subscribers are notified
        ''' before the typed event. The Nothing check skips building the typed event argument when
        ''' no typed handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowChanged(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown by a handler here propagates out of the operation that changed the
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowChanging(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in state Deleted, so handlers can read only its
        ''' Original version, not its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowDeleted(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers still see the row's current values here, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowDeleting(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and also accepts that deletion, so it drops out of the table
        ''' entirely. No pending delete is left behind, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerCouponEventMngtCalsavoRow(ByVal row As aaDerCouponEventMngtCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XmlSchemaProviderAttribute asks for. The type is a sequence
        ''' that allows an optional inline schema and requires a diffgram element, with fixed
        ''' attributes naming the DataSet namespace and the table type. The DataSet schema is added
        ''' to xs as a side effect unless an identical one is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dsCALSAVODer is built only to read its namespace and its serializable schema. It
            ' holds no rows of this table.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            ' Wildcard for any number of elements from the XML Schema namespace, which allows an
            ' inline schema to come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Wildcard for the diffgram element. MaxOccurs is left at its default, and MinOccurs
            ' is 1, so the diffgram is required.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace of a new DataSet, so it matches whatever namespace the
            ' DataSet class sets for itself.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerCouponEventMngtCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set can hold several schemas with the same target namespace. Each one is
            ' serialized and compared byte by byte with this DataSet's schema, so adding the
            ' schema twice is avoided only for an exact match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema, so it is emptied before the next
                        ' one is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first differing byte
                            ' or at the end of s1. ReadByte on both sides keeps the two positions
                            ' equal.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of its schemas matched byte
            ' for byte. The schema is then added, so two different schemas can end up sharing one
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerEventMngtCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerEventMngtCalsavoRow)
        
        ''' <summary>
        ''' Each of these fields holds one column object and is read by the matching Column
        ''' accessor. They are instance fields of this class, so the base DataTable does not set
        ''' them on its own.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqUnderlyingCode As Global.System.Data.DataColumn
        
        Private columnqEventID As Global.System.Data.DataColumn
        
        Private columnPeriodNo As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnSettlementDate As Global.System.Data.DataColumn
        
        Private columnTradingDays As Global.System.Data.DataColumn
        
        Private columnFlStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFlStrikePrice As Global.System.Data.DataColumn
        
        Private columnFlCallStrikePricePerc As Global.System.Data.DataColumn
        
        Private columnFlCallStrikePrice As Global.System.Data.DataColumn
        
        Private columnFlKOPricePerc As Global.System.Data.DataColumn
        
        Private columnFlKOPrice As Global.System.Data.DataColumn
        
        Private columnFlKIPricePerc As Global.System.Data.DataColumn
        
        Private columnFlKIPrice As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before column setup, and BeginInit and EndInit bracket InitClass
        ''' so the table treats the setup as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDerEventMngtCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source
        ''' table's DataSet, so otherwise this table keeps taking them from its own DataSet. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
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
        ''' The base constructor restores the table from serialized data. InitVars runs afterwards
        ''' because the base constructor does not set this class's private column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other accessors below, it returns the cached column object, which is valid only
        ''' after InitClass or InitVars has bound it.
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
        Public ReadOnly Property qUnderlyingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUnderlyingCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeriodNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached column object, which you can use to index rows or to refer to the
        ''' column in expressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradingDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradingDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlStrikePricePercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlStrikePricePerc
            End Get
        End Property
        
        ''' <summary>
        ''' A separate column from the one returned by FlStrikePricePercColumn. Each accessor
        ''' returns its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlStrikePrice
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
