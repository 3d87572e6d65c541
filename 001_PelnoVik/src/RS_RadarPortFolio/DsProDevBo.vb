' Defines two typed tables nested inside the DsProDevBo DataSet. The first holds cash-flow rows
' with eighteen typed columns of dates, currencies, rates and amounts; the second holds a single
' AccrIntM column. Each table keeps one private DataColumn field per column. InitClass creates
' those columns and adds them to the base Columns collection, and InitVars later rebinds the
' fields by name after a clone or deserialization, so the fields and the base collection must
' always describe the same columns. Rows are added through typed Add methods whose value order
' must match column creation order, and base row events are re-raised as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProDevBo
        Inherits DataSet
        
        Partial Public Class spGenIRSCashFlowDataTable
            Inherits TypedTableBase(Of spGenIRSCashFlowRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass when the schema is built and reset by InitVars;
            ''' each typed accessor below returns one of them, so a field InitVars could not find by
            ''' name stays Nothing and its accessor returns Nothing.
            ''' </summary>
            Private columnCashFlowNo As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' Typed as Date in InitClass, so a value that cannot convert to a date is rejected
            ''' when it is stored.
            ''' </summary>
            Private columnCashFlowDate As DataColumn
            
            ''' <summary>
            ''' Limited to 3 characters in InitClass, the same limit as SwapCurrency.
            ''' </summary>
            Private columnCurrency As DataColumn
            
            Private columnFixedRate As DataColumn
            
            Private columnFloatRate As DataColumn
            
            ''' <summary>
            ''' CashFlow, UFV, SecondPrincipal and SwapCashFlow are Decimal columns, while every
            ''' rate column is Double.
            ''' </summary>
            Private columnCashFlow As DataColumn
            
            Private columnUFV As DataColumn
            
            Private columnSwapCurrency As DataColumn
            
            Private columnSecondPrincipal As DataColumn
            
            Private columnIRSFixedRate As DataColumn
            
            Private columnIRSFloatRate As DataColumn
            
            Private columnCRSCoRate As DataColumn
            
            Private columnCRSSwapRate As DataColumn
            
            Private columnSwapCashFlow As DataColumn
            
            ''' <summary>
            ''' Limited to a single character in InitClass.
            ''' </summary>
            Private columnDerType As DataColumn
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars, which can be used wherever DataRow
            ''' or DataTable members accept a DataColumn instead of a column name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CashFlowColumn() As DataColumn
                Get
                    Return Me.columnCashFlow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UFVColumn() As DataColumn
                Get
                    Return Me.columnUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SwapCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSwapCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IRSFixedRateColumn() As DataColumn
                Get
                    Return Me.columnIRSFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IRSFloatRateColumn() As DataColumn
                Get
                    Return Me.columnIRSFloatRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCoRateColumn() As DataColumn
                Get
                    Return Me.columnCRSCoRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSSwapRateColumn() As DataColumn
                Get
                    Return Me.columnCRSSwapRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SwapCashFlowColumn() As DataColumn
                Get
                    Return Me.columnSwapCashFlow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted whose deletion has not yet been
                    ' accepted, so this count does too.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenIRSCashFlowRow
                Get
                    ' The cast holds because every row this table creates comes from
                    ' NewRowFromBuilder; with 3 rows, an index of 3 or more is refused by the Rows
                    ' collection.
                    Return CType(Me.Rows(index),spGenIRSCashFlowRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, after the base handlers,
            ''' and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenIRSCashFlowRowChanging As spGenIRSCashFlowRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenIRSCashFlowRowChanged As spGenIRSCashFlowRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenIRSCashFlowRowDeleting As spGenIRSCashFlowRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spGenIRSCashFlowRowDeleted As spGenIRSCashFlowRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddspGenIRSCashFlowRow(ByVal row As spGenIRSCashFlowRow)
                ' The row must come from this table's NewspGenIRSCashFlowRow and not already
                ' belong to a table, because Rows.Add refuses a row owned by another table; adding
                ' it raises the Changing and Changed events with the Add action.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddspGenIRSCashFlowRow(ByVal CashFlowNo As Integer, ByVal qMasterID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal CashFlowDate As Date, ByVal Currency As String, ByVal FixedRate As Double, ByVal FloatRate As Double, ByVal CashFlow As Decimal, ByVal UFV As Decimal, ByVal SwapCurrency As String, ByVal SecondPrincipal As Decimal, ByVal IRSFixedRate As Double, ByVal IRSFloatRate As Double, ByVal CRSCoRate As Double, ByVal CRSSwapRate As Double, ByVal SwapCashFlow As Decimal, ByVal DerType As String) As spGenIRSCashFlowRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowspGenIRSCashFlowRow As spGenIRSCashFlowRow = CType(Me.NewRow,spGenIRSCashFlowRow)
                ' Positions must match the column order built in InitClass, index 0 CashFlowNo
                ' through index 17 DerType; swapping FixedRate and FloatRate would go unnoticed,
                ' since both are Double, and each value would land in the other's column.
                Dim columnValuesArray() As Object = New Object() {CashFlowNo, qMasterID, qFundCode, qStockCode, CashFlowDate, Currency, FixedRate, FloatRate, CashFlow, UFV, SwapCurrency, SecondPrincipal, IRSFixedRate, IRSFloatRate, CRSCoRate, CRSSwapRate, SwapCashFlow, DerType}
                ' Assigning ItemArray converts each value to its column type, and a string longer
                ' than its column's MaxLength is rejected, for example a 4-character Currency such
                ' as ABCD against the limit of 3.
                rowspGenIRSCashFlowRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenIRSCashFlowRow)
                ' The returned row is already attached to this table, so later edits to it raise
                ' the change events.
                Return rowspGenIRSCashFlowRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without rows and obtains the new table through
                ' CreateInstance, so the result is already this typed table.
                Dim cln As spGenIRSCashFlowDataTable = CType(MyBase.Clone,spGenIRSCashFlowDataTable)
                ' The clone's fields have to be rebound to the clone's own column objects;
                ' otherwise its typed accessors would not return the columns in its own Columns
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs an empty table of the same kind;
                ' returning a plain DataTable would break the cast in Clone.
                Return New spGenIRSCashFlowDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is found by name, so these names must match the ones used in
                ' InitClass exactly; a name that is not found leaves its field Nothing instead of
                ' throwing.
                Me.columnCashFlowNo = MyBase.Columns("CashFlowNo")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnCashFlowDate = MyBase.Columns("CashFlowDate")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnFixedRate = MyBase.Columns("FixedRate")
                Me.columnFloatRate = MyBase.Columns("FloatRate")
                Me.columnCashFlow = MyBase.Columns("CashFlow")
                Me.columnUFV = MyBase.Columns("UFV")
                Me.columnSwapCurrency = MyBase.Columns("SwapCurrency")
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
                Me.columnIRSFixedRate = MyBase.Columns("IRSFixedRate")
                Me.columnIRSFloatRate = MyBase.Columns("IRSFloatRate")
                Me.columnCRSCoRate = MyBase.Columns("CRSCoRate")
                Me.columnCRSSwapRate = MyBase.Columns("CRSSwapRate")
                Me.columnSwapCashFlow = MyBase.Columns("SwapCashFlow")
                Me.columnDerType = MyBase.Columns("DerType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with a name, a type, no expression and element mapping
                ' for XML, then added at once, so the order of these adds sets the ordinals 0 to
                ' 17 that the ItemArray in the Add overload relies on.
                Me.columnCashFlowNo = New DataColumn("CashFlowNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlowNo)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnCashFlowDate = New DataColumn("CashFlowDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlowDate)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedRate)
                Me.columnFloatRate = New DataColumn("FloatRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatRate)
                ' Amounts use Decimal so they keep exact decimal digits, while rates use Double.
                Me.columnCashFlow = New DataColumn("CashFlow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlow)
                Me.columnUFV = New DataColumn("UFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUFV)
                Me.columnSwapCurrency = New DataColumn("SwapCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapCurrency)
                Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondPrincipal)
                Me.columnIRSFixedRate = New DataColumn("IRSFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIRSFixedRate)
                Me.columnIRSFloatRate = New DataColumn("IRSFloatRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIRSFloatRate)
                Me.columnCRSCoRate = New DataColumn("CRSCoRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSCoRate)
                Me.columnCRSSwapRate = New DataColumn("CRSSwapRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSSwapRate)
                Me.columnSwapCashFlow = New DataColumn("SwapCashFlow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapCashFlow)
                Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerType)
                ' MaxLength applies to String columns only; qFundCode accepts at most 15
                ' characters, so a 16-character code is rejected when stored.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                ' Currency codes are held to 3 characters and DerType to 1; a longer value is
                ' refused, not truncated.
                Me.columnCurrency.MaxLength = 3
                Me.columnSwapCurrency.MaxLength = 3
                Me.columnDerType.MaxLength = 1
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewspGenIRSCashFlowRow() As spGenIRSCashFlowRow
                ' Returns a detached row whose columns hold DBNull, because no defaults are set;
                ' fill it, then pass it to AddspGenIRSCashFlowRow so it joins the table.
                Return CType(Me.NewRow,spGenIRSCashFlowRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row this table creates is of the typed row
                ' class.
                Return New spGenIRSCashFlowRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base uses this type when it creates arrays of this table's rows, such as the
                ' result of Select.
                Return GetType(spGenIRSCashFlowRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base runs first so untyped RowChanged subscribers are notified before typed
                ' ones, and the Nothing check skips building event args when no typed handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenIRSCashFlowRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row always holds for rows made by NewRowFromBuilder, and
                    ' e.Action passes the original action, such as Add or Change, through
                    ' unchanged.
                    RaiseEvent spGenIRSCashFlowRowChanged(Me, New spGenIRSCashFlowRowChangeEvent(CType(e.Row,spGenIRSCashFlowRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change takes effect, so an exception thrown by a
                ' handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenIRSCashFlowRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenIRSCashFlowRowChanging(Me, New spGenIRSCashFlowRowChangeEvent(CType(e.Row,spGenIRSCashFlowRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row is marked deleted; its current values can no longer
                ' be read through normal accessors.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenIRSCashFlowRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenIRSCashFlowRowDeleted(Me, New spGenIRSCashFlowRowChangeEvent(CType(e.Row,spGenIRSCashFlowRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row is marked, so handlers can still read its values
                ' or throw to stop the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenIRSCashFlowRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenIRSCashFlowRowDeleting(Me, New spGenIRSCashFlowRowChangeEvent(CType(e.Row,spGenIRSCashFlowRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovespGenIRSCashFlowRow(ByVal row As spGenIRSCashFlowRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no pending deletion remains for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds an XML schema type for the table: zero or more elements from the XML
                ' Schema namespace, then one diffgram element, with fixed attributes naming the
                ' DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProDevBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProDevBo = New DsProDevBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue lets the sequence hold any
                ' number of schema elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one diffgram
                ' element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenIRSCashFlowDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Holds the DataSet's full schema, which is added to the caller's set unless a
                ' matching copy is found below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is needed only when the set already has schemas under this
                ' target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once with the DataSet schema, while s2 is cleared with
                        ' SetLength(0) and rewritten for each candidate in the set.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips a candidate cheaply; a 2048-byte s1
                            ' against a 2050-byte s2 is never read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, so with a first
                                ' difference at byte 10 both stop at position 11, short of the
                                ' end, and the loop moves to the next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips xs.Add, so the set keeps its existing
                                    ' copy, and the Finally block still closes both streams.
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
                ' Reached when the namespace was absent or no candidate passed the comparison, so
                ' the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccIntMDataTable
            Inherits TypedTableBase(Of sp_AccIntMRow)
            
            ''' <summary>
            ''' The table's only column field, returned by AccrIntMColumn; the deserialization
            ''' constructor binds it through InitVars.
            ''' </summary>
            Private columnAccrIntM As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' Sets the table name first, then builds the columns between BeginInit and EndInit
                ' so the schema work is applied as one batch.
                MyBase.New
                Me.TableName = "sp_AccIntM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from another table without copying its columns or
                ' rows; the source table must belong to a DataSet, because its DataSet's settings
                ' are read.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's value, so in
                ' the usual case the table keeps following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two cultures that are both en-US
                ' count as equal and Locale is left unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column field; without that call AccrIntMColumn would
                ' return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccrIntMColumn() As DataColumn
                Get
                    ' Returns the column bound in InitClass or InitVars.
                    Return Me.columnAccrIntM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted whose
                    ' deletion has not been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccIntMRow
                Get
                    ' The cast holds for rows this table creates; an index at or past Count is
                    ' refused by the Rows collection.
                    Return CType(Me.Rows(index),sp_AccIntMRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
