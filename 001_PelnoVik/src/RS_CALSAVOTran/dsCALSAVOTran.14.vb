' Defines a typed table of investment-criteria rows keyed by a fund code. Each row holds a mandate
' string, a Decimal amount, eight Short per-asset-class fields and a free-text OthersInvestment
' string. InitClass builds the columns and key constraint, and InitVars rebinds the column fields
' by name, which Clone relies on. New rows come from NewRow through NewRowFromBuilder and enter
' the table through Rows.Add. The OnRow* overrides re-raise every base change or delete
' notification as a typed event. GetTypedTableSchema supplies this table's XML schema type and
' registers the dataset schema in a schema set at most once.
Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars assigned, so it stays
        ''' Nothing until one of them has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitTrustInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitTrustInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignSecInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignSecInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EthicalFundInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEthicalFundInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyariahStockInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyariahStockInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IPOInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPOInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthersInvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthersInvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows that have been deleted but not yet accepted, because
                ' those rows stay in the collection with state Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
            Get
                ' An index outside 0 to Count-1 throws from the underlying row collection rather
                ' than returning Nothing.
                Return CType(Me.Rows(index),aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow* overrides below, each after the
        ''' matching base notification has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChanging As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChanged As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeleting As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeleted As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow(ByVal row As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            ' Rows.Add enforces the table's rules at insertion: a duplicate qFundCode, a null in
            ' any required column, or a row created by another table makes it throw, and the row
            ' is then not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow(ByVal parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1 As aaDORDAVIOFundCalsavoRow, ByVal InvestmentMandate As String, ByVal InvestmentAmount As Decimal, ByVal CashInvestment As Short, ByVal BondInvestment As Short, ByVal StockInvestment As Short, ByVal UnitTrustInvestment As Short, ByVal ForeignSecInvestment As Short, ByVal EthicalFundInvestment As Short, ByVal SyariahStockInvestment As Short, ByVal IPOInvestment As Short, ByVal OthersInvestment As String) As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
            ' The row starts detached with column defaults and joins the table only at the
            ' Rows.Add below.
            Dim rowaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow = CType(Me.NewRow,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            ' The array order must match the column order InitClass adds, with qFundCode,
            ' InvestmentMandate and InvestmentAmount first, so reordering columns there silently
            ' shifts every value here. Slot 0 is the key and is filled only from the parent row.
            Dim columnValuesArray() As Object = New Object() {Nothing, InvestmentMandate, InvestmentAmount, CashInvestment, BondInvestment, StockInvestment, UnitTrustInvestment, ForeignSecInvestment, EthicalFundInvestment, SyariahStockInvestment, IPOInvestment, OthersInvestment}
            ' With no parent, slot 0 stays Nothing, so qFundCode keeps no value and its non-null
            ' rule rejects the row when it is added.
            If (Not (parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1) Is Nothing) Then
                ' Copies the value in the parent row's first column; a parent whose first column
                ' holds "F001" gives a new row keyed "F001".
                columnValuesArray(0) = parentaaDORDAVIOFundCalsavoRowByFK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1(0)
            End If
            ' Assigning ItemArray converts and checks each value against its column, so a mandate
            ' over 50 characters fails here, before the row reaches the table.
            rowaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            Return rowaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
            ' Find searches the primary key made by the constraint in InitClass and returns
            ' Nothing when no row has this code. Comparison follows the table's CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {qFundCode}),aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema but not the data, and creates the new table through
            ' CreateInstance.
            Dim cln As aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
            ' Without this, the clone's typed column properties would not point at the clone's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same type, so
            ' Clone and Copy yield this typed table rather than a plain DataTable.
            Return New aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer returns Nothing for a missing name, so a table lacking one of
            ' these columns leaves that field Nothing instead of throwing here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnInvestmentMandate = MyBase.Columns("InvestmentMandate")
            Me.columnInvestmentAmount = MyBase.Columns("InvestmentAmount")
            Me.columnCashInvestment = MyBase.Columns("CashInvestment")
            Me.columnBondInvestment = MyBase.Columns("BondInvestment")
            Me.columnStockInvestment = MyBase.Columns("StockInvestment")
            Me.columnUnitTrustInvestment = MyBase.Columns("UnitTrustInvestment")
            Me.columnForeignSecInvestment = MyBase.Columns("ForeignSecInvestment")
            Me.columnEthicalFundInvestment = MyBase.Columns("EthicalFundInvestment")
            Me.columnSyariahStockInvestment = MyBase.Columns("SyariahStockInvestment")
            Me.columnIPOInvestment = MyBase.Columns("IPOInvestment")
            Me.columnOthersInvestment = MyBase.Columns("OthersInvestment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order their ordinal positions take, and the ItemArray built
            ' in the add function depends on that order.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnInvestmentMandate = New Global.System.Data.DataColumn("InvestmentMandate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentMandate)
            Me.columnInvestmentAmount = New Global.System.Data.DataColumn("InvestmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestmentAmount)
            Me.columnCashInvestment = New Global.System.Data.DataColumn("CashInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashInvestment)
            Me.columnBondInvestment = New Global.System.Data.DataColumn("BondInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondInvestment)
            Me.columnStockInvestment = New Global.System.Data.DataColumn("StockInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockInvestment)
            Me.columnUnitTrustInvestment = New Global.System.Data.DataColumn("UnitTrustInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitTrustInvestment)
            Me.columnForeignSecInvestment = New Global.System.Data.DataColumn("ForeignSecInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignSecInvestment)
            Me.columnEthicalFundInvestment = New Global.System.Data.DataColumn("EthicalFundInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEthicalFundInvestment)
            Me.columnSyariahStockInvestment = New Global.System.Data.DataColumn("SyariahStockInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyariahStockInvestment)
            Me.columnIPOInvestment = New Global.System.Data.DataColumn("IPOInvestment", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPOInvestment)
            Me.columnOthersInvestment = New Global.System.Data.DataColumn("OthersInvestment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthersInvestment)
            ' Passing true makes qFundCode the table's primary key, which both Find and the
            ' duplicate check in Rows.Add depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, true))
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            ' Values longer than 15 characters are rejected when they are assigned to the column,
            ' not when the row is added.
            Me.columnqFundCode.MaxLength = 15
            Me.columnInvestmentMandate.AllowDBNull = false
            Me.columnInvestmentMandate.MaxLength = 50
            ' Every column except the key is also required, so a row built with
            ' NewaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow must have all of them set before it can be
            ' added.
            Me.columnInvestmentAmount.AllowDBNull = false
            Me.columnCashInvestment.AllowDBNull = false
            Me.columnBondInvestment.AllowDBNull = false
            Me.columnStockInvestment.AllowDBNull = false
            Me.columnUnitTrustInvestment.AllowDBNull = false
            Me.columnForeignSecInvestment.AllowDBNull = false
            Me.columnEthicalFundInvestment.AllowDBNull = false
            Me.columnSyariahStockInvestment.AllowDBNull = false
            Me.columnIPOInvestment.AllowDBNull = false
            Me.columnOthersInvestment.AllowDBNull = false
            ' OthersInvestment is required like the rest and is limited to 100 characters.
            Me.columnOthersInvestment.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow() As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
            ' The returned row is detached: it belongs to this table's schema but stays out of
            ' Rows until it is passed to the add method. Every required column must be set first.
            Return CType(Me.NewRow,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The table builds every row through this method, which is why the CType casts to
            ' aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow elsewhere succeed.
            Return New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class this table produces, matching what
            ' NewRowFromBuilder constructs.
            Return GetType(aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed event. The Nothing check skips building
            ' event arguments when no handler is attached. Adding a row through either add method
            ' produces a Changing and then a Changed notification, each with Action Add.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChanged(Me, New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the new values are committed, so a handler here still sees the
            ' row's previous state.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChanging(Me, New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's state is Deleted, and reading its current values throws; a
            ' handler that needs the data must read the Original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeleted(Me, New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row's values are still readable, so this is the place to
            ' inspect a row that is about to go.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowDeleting(Me, New aaDORDAVIOAmlaInvestmentCriteriaCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOAmlaInvestmentCriteriaCalsavoRow(ByVal row As aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow)
            ' Remove deletes the row and accepts the change at once, so the row leaves the table
            ' with no Deleted state left behind for a later update to see.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type describes this table for XML serialisation. Its sequence
            ' allows any content from the XML Schema namespace, followed by a diffgram section.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The dataset instance is created only to read its Namespace and its serialisable
            ' schema.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of XML Schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing these two attributes lets a reader map the schema type back to this dataset's
            ' namespace and to this table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is registered in xs only once: if an identical schema already
            ' sits under the same target namespace, the type is returned without adding another.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialised once into s1, and each candidate schema is
                    ' then compared against those bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied before each write to
                        ' stop an earlier schema's bytes from remaining in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter, and only same-length candidates
                        ' get the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' end of s1 or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. With both lengths 500 and
                            ' a mismatch at the 120th byte, Position stops at 120, not 500, and
                            ' the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none of them matches byte for
            ' byte, so the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
