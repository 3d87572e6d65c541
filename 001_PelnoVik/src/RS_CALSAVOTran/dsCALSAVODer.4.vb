' Defines typed tables nested in the dsCALSAVODer DataSet: a coupon table keyed by stock code and
' period number, holding dates, a coupon rate and who keyed each row in, and an event table that
' adds an underlying code, an event ID, trading days and strike, knock-out and knock-in columns.
' Each table keeps its DataColumn objects in private fields, set by InitClass when a table is
' built and reset by name in InitVars when columns come from elsewhere, as after Clone or
' deserialization. Rows of the coupon table are made through NewRow, which NewRowFromBuilder turns
' into typed rows. Each row event is passed to the base class first and then raised again with a
' typed row. GetTypedTableSchema describes the coupon table as XML and adds the DataSet schema to
' a schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDerCouponEventMngtCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDerCouponEventMngtCalsavoRow)
            
            ''' <summary>
            ''' Returns the cached column, so callers can read its schema or index a row without a
            ''' lookup by name; the field stays Nothing until InitClass or InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PeriodNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPeriodNo
                End Get
            End Property
            
            ''' <summary>
            ''' StartDate, EndDate and SettlementDate are Date columns that refuse DBNull, so every
            ''' row needs all three set before it is added.
            ''' </summary>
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
            ''' CouponRate is held as a Double and may not be DBNull; see InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCouponRate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is a string column capped at 50 characters by InitClass, and KeyInDate is a
            ''' Date; neither may be DBNull.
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
            ''' Counts every entry in Rows, which still includes rows in the Deleted state until
            ''' AcceptChanges removes them. Browsable(false) keeps it out of designer property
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
            
            ''' <summary>
            ''' Indexes by position in Rows, not by key: an index outside 0 to Count - 1 throws. The
            ''' cast holds because NewRowFromBuilder makes every row of this table typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerCouponEventMngtCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDerCouponEventMngtCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging with the row already cast, so handlers need no cast of
            ''' their own; the other three events work the same way from their own overrides.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCouponEventMngtCalsavoRowChanging As aaDerCouponEventMngtCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCouponEventMngtCalsavoRowChanged As aaDerCouponEventMngtCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCouponEventMngtCalsavoRowDeleting As aaDerCouponEventMngtCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCouponEventMngtCalsavoRowDeleted As aaDerCouponEventMngtCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDerCouponEventMngtCalsavoRow(ByVal row As aaDerCouponEventMngtCalsavoRow)
                ' The row must be detached, normally one made by NewaaDerCouponEventMngtCalsavoRow; a
                ' row that already belongs to another table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values passed in column order. ItemArray assigns by position, so
            ''' the array below must follow the order in which InitClass adds columns, qStockCode
            ''' first and KeyInDate last.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDerCouponEventMngtCalsavoRow( _
                        ByVal qStockCode As String,  _
                        ByVal PeriodNo As Integer,  _
                        ByVal StartDate As Date,  _
                        ByVal EndDate As Date,  _
                        ByVal SettlementDate As Date,  _
                        ByVal CouponRate As Double,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As aaDerCouponEventMngtCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the row is typed and detached; it gets
                ' any column defaults, which ItemArray then overwrites, since eight values cover
                ' all eight columns.
                Dim rowaaDerCouponEventMngtCalsavoRow As aaDerCouponEventMngtCalsavoRow = CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
                ' Example: qStockCode "A" with PeriodNo 3 fills the first two columns. Passing
                ' StartDate and EndDate in the wrong order would not fail, because both columns
                ' take a Date, and the dates would simply be swapped.
                Dim columnValuesArray() As Object = New Object() {qStockCode, PeriodNo, StartDate, EndDate, SettlementDate, CouponRate, KeyInBy, KeyInDate}
                ' Setting ItemArray converts each value to its column's type and throws if a value
                ' cannot be converted, before the row reaches the table.
                rowaaDerCouponEventMngtCalsavoRow.ItemArray = columnValuesArray
                ' Adding checks the not-null rules and the unique pair of qStockCode and PeriodNo.
                ' While constraints are enforced, a second row with the same pair throws
                ' ConstraintException and is not added.
                Me.Rows.Add(rowaaDerCouponEventMngtCalsavoRow)
                Return rowaaDerCouponEventMngtCalsavoRow
            End Function
            
            ''' <summary>
            ''' Searches the primary key that Constraint1 sets up, with values in key order:
            ''' qStockCode, then PeriodNo. Returns Nothing when no row has that pair, so callers
            ''' must test the result before using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodePeriodNo(ByVal qStockCode As String, ByVal PeriodNo As Integer) As aaDerCouponEventMngtCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qStockCode, PeriodNo}),aaDerCouponEventMngtCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The clone is made through CreateInstance, so the CType succeeds. InitVars then
            ''' points the cached fields at the clone's own columns, so its column properties
            ''' describe its schema and not this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDerCouponEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerCouponEventMngtCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class build copies of this table as the typed class rather than a
            ''' plain DataTable; Clone's cast depends on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDerCouponEventMngtCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Resets each field by column name. The Columns indexer returns Nothing for a name it
            ''' cannot find, so a missing column leaves its field Nothing instead of throwing here.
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
            ''' Builds the eight columns in a fixed order, which is also the ItemArray order that
            ''' AddaaDerCouponEventMngtCalsavoRow depends on, then adds the key constraint and the
            ''' column limits.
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
                ' Uniqueness covers the pair, not each column: ("S", 1) and ("S", 2) can coexist,
                ' but a second ("S", 1) is refused. The final true makes the pair the primary key
                ' that FindByqStockCodePeriodNo and Rows.Find need.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnPeriodNo}, true))
                ' Every column here refuses DBNull, so a row from
                ' NewaaDerCouponEventMngtCalsavoRow needs all eight values set before adding, or
                ' the add throws NoNullAllowedException.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength limits string values to 50 characters; it applies to qStockCode and
                ' KeyInBy only.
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
            ''' Returns a detached typed row with this table's schema; it is not in Rows, is not
            ''' counted and cannot be found until it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDerCouponEventMngtCalsavoRow() As aaDerCouponEventMngtCalsavoRow
                Return CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow return a typed row. The CType calls in
                ' NewaaDerCouponEventMngtCalsavoRow and AddaaDerCouponEventMngtCalsavoRow depend on this.
                Return New aaDerCouponEventMngtCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type the table holds, for the typed row arrays it
            ''' creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDerCouponEventMngtCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event comes before the typed
            ''' one. The Is Nothing test skips building event args when nobody has subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast cannot fail for rows of this table, since every row comes from
                ' NewRowFromBuilder; e.Action is passed through unchanged.
                If (Not (Me.aaDerCouponEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDerCouponEventMngtCalsavoRowChanged(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: the base class raises RowChanging first, then the
                ' typed event fires if it has handlers.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerCouponEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerCouponEventMngtCalsavoRowChanging(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted; handlers get the typed row but should
                ' not read its current values, which a Deleted row no longer offers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerCouponEventMngtCalsavoRowDeleted(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Deleting event fires after the base RowDeleting, while the row still
                ' holds its values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerCouponEventMngtCalsavoRowDeleting(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so it leaves
            ''' no Deleted change behind for GetChanges. A row that is not in this table makes it
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerCouponEventMngtCalsavoRow(ByVal row As aaDerCouponEventMngtCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML type that an XmlSchemaProviderAttribute uses for this table: a
            ''' sequence that allows any content from the XML Schema namespace, then one or more
            ''' elements from the diffgram namespace, plus fixed attributes that name the DataSet
            ''' namespace and this table's type name. As a side effect it puts the whole DataSet
            ''' schema into xs once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle marks a maximum as unbounded, so any
                ' number of schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default means exactly one diffgram
                ' element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerCouponEventMngtCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Several schemas can share one target namespace, so each one is written out and
                ' compared byte by byte with this DataSet's schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2, so each candidate is written from the start
                            ' and no bytes are left over from the one before.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot match, so the byte loop runs only
                            ' for candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first pair of bytes that differ or at the end of
                                ' s1. Example: two 100-byte streams whose 40th bytes differ leave
                                ' Position at 40, short of Length, and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so an
                                ' identical schema is already in xs and type is returned without
                                ' adding another.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema with this namespace or none of them matches byte
                ' for byte, so the DataSet schema is added here.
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
            ''' Cached column objects for this table, set by InitVars after deserialization and
            ''' returned by the matching Column properties.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqUnderlyingCode As Global.System.Data.DataColumn
            
            Private columnqEventID As Global.System.Data.DataColumn
            
            Private columnPeriodNo As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnEndDate As Global.System.Data.DataColumn
            
            Private columnSettlementDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradingDays and the Fl price columns that follow appear in pairs, a Perc column
            ''' beside a price column for each level: strike, call strike, knock-out and knock-in.
            ''' </summary>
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
            ''' Sets TableName first, then builds the columns between BeginInit and EndInit so the
            ''' schema is set up as a single initialization.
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
            ''' Copies table-level settings only, not columns or rows. The source table must belong
            ''' to a DataSet, since table.DataSet is read with no check and Nothing there throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet, so a setting that matches keeps following the owning
                ' DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name, so two separate objects for the same culture
                ' count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the columns and rows, and
            ''' InitVars then sets the cached fields by name, since InitClass does not run on this
            ''' path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field as it is, which is Nothing until the
            ''' constructor that built or restored the table has set it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' qUnderlyingCode and qEventID are additional columns of this table that the coupon
            ''' table does not have.
            ''' </summary>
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
            ''' TradingDays is exposed like the others through its cached field and has no
            ''' computation of its own here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradingDaysColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradingDays
                End Get
            End Property
            
            ''' <summary>
            ''' FlStrikePricePercColumn and FlStrikePriceColumn return separate columns; this
            ''' property reads only the percentage one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlStrikePricePercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFlStrikePricePerc
                End Get
            End Property
            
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
