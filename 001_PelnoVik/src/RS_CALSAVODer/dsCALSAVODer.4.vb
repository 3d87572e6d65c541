' Defines two strongly typed tables nested in the dsCALSAVODer dataset. The first table keeps rows
' keyed by the pair qStockCode and PeriodNo. InitClass builds its eight columns and the unique
' key. Its Add, Find and Remove methods go through the base row collection, and its typed row
' events are raised after the matching base handlers run. InitVars must run after Clone or
' deserialization so the cached column fields point at that instance's own columns.
' GetTypedTableSchema builds an XML schema type for the table and adds the dataset schema to the
' given set unless a byte-identical copy is already there. The second table shows its constructors
' and column accessors.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVODer
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerCouponEventMngtCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDerCouponEventMngtCalsavoRow)
        
        ''' <summary>
        ''' Each column accessor returns the DataColumn cached in its field, so callers can index
        ''' rows or build expressions without a name lookup. The field stays Nothing until InitClass
        ''' or InitVars has assigned it.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponRate
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked deleted but not yet
                ' accepted. Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerCouponEventMngtCalsavoRow
            Get
                ' The index is zero-based, and an index outside 0 to Count-1 throws. The cast
                ' succeeds because NewRowFromBuilder makes every row of this table an
                ' aaDerCouponEventMngtCalsavoRow.
                Return CType(Me.Rows(index),aaDerCouponEventMngtCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, each after the base
        ''' class has run its own handlers for the same change.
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
            ' The row must be a detached row made by this table's NewRow. Adding it checks the
            ' constraints from InitClass, so a duplicate qStockCode and PeriodNo pair or an unset
            ' non-null column throws here, and nothing is added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerCouponEventMngtCalsavoRow(ByVal qStockCode As String, ByVal PeriodNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal SettlementDate As Date, ByVal CouponRate As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaDerCouponEventMngtCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the row is already typed and detached. Its
            ' cells start as DBNull until ItemArray fills them.
            Dim rowaaDerCouponEventMngtCalsavoRow As aaDerCouponEventMngtCalsavoRow = CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
            ' The values are positional. For example, ("X1", 3, start, end, settle, 0.05, user,
            ' now) puts "X1" in qStockCode and 3 in PeriodNo. Swapping two arguments of the same
            ' type, such as StartDate and EndDate, is not caught.
            Dim columnValuesArray() As Object = New Object() {qStockCode, PeriodNo, StartDate, EndDate, SettlementDate, CouponRate, KeyInBy, KeyInDate}
            ' Assigning ItemArray converts each value to its column type and checks MaxLength. A
            ' qStockCode longer than 50 characters, or a value that can't be converted, throws
            ' before the row is added.
            rowaaDerCouponEventMngtCalsavoRow.ItemArray = columnValuesArray
            ' A second call with "X1" and 3 fails here with a constraint violation, because that
            ' pair is the primary key.
            Me.Rows.Add(rowaaDerCouponEventMngtCalsavoRow)
            Return rowaaDerCouponEventMngtCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodePeriodNo(ByVal qStockCode As String, ByVal PeriodNo As Integer) As aaDerCouponEventMngtCalsavoRow
            ' Rows.Find needs a primary key, and the UniqueConstraint created in InitClass
            ' supplies it. The key values must come in key order, qStockCode then PeriodNo.
            ' Nothing comes back when no row matches, so callers must check before using the
            ' result.
            Return CType(Me.Rows.Find(New Object() {qStockCode, PeriodNo}),aaDerCouponEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new table from CreateInstance. It does not
            ' copy rows.
            Dim cln As aaDerCouponEventMngtCalsavoDataTable = CType(MyBase.Clone,aaDerCouponEventMngtCalsavoDataTable)
            ' Without this call the clone's column fields would be unset, and its column accessors
            ' would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table of the same type, so
            ' copies stay typed and don't fall back to a plain DataTable.
            Return New aaDerCouponEventMngtCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the existing collection instead of creating it.
            ' Renaming a column in InitClass without changing its name here leaves the field
            ' Nothing after a clone or deserialization.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnPeriodNo = MyBase.Columns("PeriodNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnCouponRate = MyBase.Columns("CouponRate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the positions used by the ItemArray in
            ' AddaaDerCouponEventMngtCalsavoRow.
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
            ' The last argument makes this constraint the table's primary key. That rejects
            ' duplicate pairs and is what FindByqStockCodePeriodNo searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnPeriodNo}, true))
            ' Every one of the eight columns refuses DBNull. A row from
            ' NewaaDerCouponEventMngtCalsavoRow must have all of them set before it is added, or
            ' the add throws.
            Me.columnqStockCode.AllowDBNull = false
            ' Strings longer than 50 characters are rejected when they are assigned to the column.
            ' KeyInBy has the same limit.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerCouponEventMngtCalsavoRow() As aaDerCouponEventMngtCalsavoRow
            ' The row returned is detached. It gets no key check and raises no table events until
            ' it is passed to AddaaDerCouponEventMngtCalsavoRow.
            Return CType(Me.NewRow,aaDerCouponEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow return the typed row. The casts in NewaaDerCouponEventMngtCalsavoRow
            ' and AddaaDerCouponEventMngtCalsavoRow depend on it.
            Return New aaDerCouponEventMngtCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base typed-table machinery which row class this table holds.
            Return GetType(aaDerCouponEventMngtCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first so its handlers see the change before the typed event fires.
            MyBase.OnRowChanged(e)
            ' Checks for subscribers so that no typed event object is created when nobody is
            ' listening.
            If (Not (Me.aaDerCouponEventMngtCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowChanged(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, and an exception thrown by a handler
            ' propagates out of the add or edit that caused it.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowChanging(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' When Deleted fires, the row is in the deleted state. Handlers that read its columns
            ' must ask for the original version, or the read throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowDeleted(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerCouponEventMngtCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerCouponEventMngtCalsavoRowDeleting(Me, New aaDerCouponEventMngtCalsavoRowChangeEvent(CType(e.Row,aaDerCouponEventMngtCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerCouponEventMngtCalsavoRow(ByVal row As aaDerCouponEventMngtCalsavoRow)
            ' Removes the row outright instead of marking it deleted. No deleted row is left
            ' behind for a later save to find.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type gets a sequence of two wildcards and two fixed attributes that name
            ' the dataset namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue lets any number of schema elements
            ' appear, including none. Lax processing validates them only when a definition is
            ' available.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one element from the diffgram
            ' namespace is expected.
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
            ' The steps below keep the set from getting a second copy of the same dataset schema
            ' when the method runs once per table or more than once.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When no schema in the set shares the target namespace, the comparison is skipped and
            ' the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1, and each candidate schema with the
                    ' same target namespace is then written to s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 so that bytes from an earlier, longer candidate can't linger
                        ' past the new one's end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, so streams of different sizes are never
                        ' scanned. Equal lengths also mean s2 cannot run out before s1 in the
                        ' loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass. The loop stops at the
                            ' first differing byte or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. For example, a
                            ' second call with the same set finds the schema the first call added
                            ' and returns here without adding it again.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed.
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
            ' Reached when no schema in the set has this target namespace, or when none of those
            ' schemas matches byte for byte.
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
        ''' The parameterless constructor builds a complete empty table with its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name identifies the table inside its dataset and is the element name used when
            ' the dataset is read from or written to XML.
            Me.TableName = "aaDerEventMngtCalsavo"
            ' InitClass runs between BeginInit and EndInit, so the schema setup it performs is
            ' completed as one unit when EndInit is called.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' dataset's value. Otherwise this table keeps inheriting them from whatever dataset it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two separate culture objects for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no dataset-level default, so they are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return cached column fields in the same way as the first table. Each one
        ''' returns Nothing until the constructor or InitVars has set that field.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradingDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradingDays
            End Get
        End Property
        
        ''' <summary>
        ''' FlStrikePricePercColumn and FlStrikePriceColumn are separate columns, each backed by its
        ''' own field.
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
