' Defines two typed DataTable classes nested in the DsProCshFo DataSet. The first holds summary
' rows of fund name, fund code, currency, date, total and category. The second exposes cash
' placement columns such as rate, face value, cost, proceeds and trade, value, pay and maturity
' dates. Each table creates its columns in InitClass and keeps typed fields pointing at them, and
' InitVars re-binds those fields by column name when the columns come from elsewhere, such as
' after cloning or deserialization. Row changes pass through DataTable overrides that run the base
' handling first and then raise typed events carrying the typed row, while GetTypedTableSchema
' supplies the XML schema and registers the DataSet schema in the caller's set unless an equal
' copy is found there.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        Inherits TypedTableBase(Of sp_GenCashProjectionSummarywithGLBankBalanceRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row of this table changes, with the row cast to its
        ''' typed class and the DataRowAction that caused the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowChanged As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the deletion takes effect, so handlers can still read
        ''' the row's current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the deletion has happened; the row passed along is then
        ''' marked deleted, so its current values can no longer be read through it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller built, normally with
        ''' Newsp_GenCashProjectionSummarywithGLBankBalanceRow, so it already carries this table's
        ''' columns; Rows.Add fires the change events and enforces column rules such as FundName
        ''' refusing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from separate values and appends it. The values go in through ItemArray by
        ''' position, so the argument order must match the order InitClass adds the columns:
        ''' FundName, qFundCode, StockCurrency, SetDate, TotalSum, Category. For example, a
        ''' StockCurrency of four characters is refused because that column's MaxLength is 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GenCashProjectionSummarywithGLBankBalanceRow( _
                    ByVal FundName As String,  _
                    ByVal qFundCode As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal SetDate As Date,  _
                    ByVal TotalSum As Decimal,  _
                    ByVal Category As String) As sp_GenCashProjectionSummarywithGLBankBalanceRow
            Dim rowsp_GenCashProjectionSummarywithGLBankBalanceRow As sp_GenCashProjectionSummarywithGLBankBalanceRow = CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
            Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, StockCurrency, SetDate, TotalSum, Category}
            ' The values are set while the row is still detached, which is why the read-only
            ' Category can be filled here; after the row joins the table that column can no longer
            ' be changed.
            rowsp_GenCashProjectionSummarywithGLBankBalanceRow.ItemArray = columnValuesArray
            ' Adding the row runs the OnRowChanging and OnRowChanged overrides below, so typed
            ' event handlers see this row with an Add action.
            Me.Rows.Add(rowsp_GenCashProjectionSummarywithGLBankBalanceRow)
            Return rowsp_GenCashProjectionSummarywithGLBankBalanceRow
        End Function
        
        ''' <summary>
        ''' Returns a copy of the table's structure as this typed class. The base Clone builds the
        ''' copy through CreateInstance, and InitVars then points the typed column fields at the
        ''' copy's own columns by name, so its accessors refer to the clone's columns rather than
        ''' this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_GenCashProjectionSummarywithGLBankBalanceDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs a fresh table of the same kind, as during
        ''' Clone, so copies keep this typed class instead of becoming a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_GenCashProjectionSummarywithGLBankBalanceDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each typed column field to the column of the same name already present in Columns.
        ''' It creates nothing, so it suits tables whose columns were built by another path; a name
        ''' not found leaves its field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnSetDate = MyBase.Columns("SetDate")
            Me.columnTotalSum = MyBase.Columns("TotalSum")
            Me.columnCategory = MyBase.Columns("Category")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns and adds them in the order the value-based Add method relies on
        ''' for its ItemArray. The constraints set after the adds are enforced by the DataTable
        ''' whenever values are stored or rows are added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            ' SetDate and TotalSum are typed columns, so a value stored in them is converted to
            ' Date or Decimal by the column, and a value that cannot be converted is refused.
            Me.columnSetDate = New DataColumn("SetDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetDate)
            Me.columnTotalSum = New DataColumn("TotalSum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSum)
            Me.columnCategory = New DataColumn("Category", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            ' FundName is the only column in this table that refuses DBNull; the other five accept
            ' missing values.
            Me.columnFundName.AllowDBNull = false
            ' String limits are checked when values are stored: a 351-character FundName, a
            ' 16-character qFundCode or a 4-character StockCurrency is rejected.
            Me.columnFundName.MaxLength = 350
            Me.columnqFundCode.MaxLength = 15
            Me.columnStockCurrency.MaxLength = 3
            ' Category is read-only, so it can only be filled while a row is still detached, as
            ' the value-based Add method does; its MaxLength of 40 applies then as well.
            Me.columnCategory.ReadOnly = true
            Me.columnCategory.MaxLength = 40
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's columns and their defaults; it does not become
        ''' part of Rows until passed to the Add method that takes a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GenCashProjectionSummarywithGLBankBalanceRow() As sp_GenCashProjectionSummarywithGLBankBalanceRow
            Return CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so rows the table creates are of the typed row class, which
        ''' the casts in the Add method and in the event overrides depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_GenCashProjectionSummarywithGLBankBalanceRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class its rows use, matching the class NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_GenCashProjectionSummarywithGLBankBalanceRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first so the standard RowChanged event fires, then raises the
        ''' typed event only when a handler is attached, wrapping the row cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanged(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the stage before a change is committed: base handlers run first, then
        ''' the typed Changing handlers receive the typed row and its action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanging(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been deleted; the event arguments keep the row object, which is
        ''' now marked deleted rather than holding readable current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a deletion takes effect, while the row's values are still readable, so
        ''' handlers here can inspect what is about to go.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright rather than marking it deleted, so the row becomes
        ''' detached and leaves no deleted entry behind in the table's change tracking.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. The type lists
        ''' two wildcard elements and two fixed attributes, and the full DataSet schema is placed in
        ''' the caller's schema set so the wildcard content can be resolved. A fresh DsProCshFo is
        ''' created only to read its namespace and schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard admits any number of elements from the XML Schema namespace,
            ' leaving room for an inline schema ahead of the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which carries the table's rows.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the DataSet namespace and this table's type name so a
            ' reader can match the serialized content back to this class.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GenCashProjectionSummarywithGLBankBalanceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema obtained here describes the whole DataSet, not only this table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when the set already holds schemas with this target
            ' namespace; otherwise execution falls through to add the schema directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Both schemas are written to memory streams so they can be compared as
                    ' serialized bytes rather than as object graphs.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier candidate
                        ' do not affect the length check or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs are skipped without reading.
                        ' For equal lengths of, say, 100 bytes, both streams are rewound and read
                        ' in step, and the loop stops at the first differing pair of reads or when
                        ' s1 reaches position 100.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding the schema again, so the set does not gain a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit from the Try,
                    ' including the early return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from the set or no candidate matched, so the
            ' DataSet schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptCshPlacementSlipToTrusteeDataTable
        Inherits TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
        
        ''' <summary>
        ''' Creates an empty rptCshPlacementSlipToTrustee table. BeginInit and EndInit wrap
        ''' InitClass so the column setup is handled as one initialization step before the table is
        ''' used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptCshPlacementSlipToTrustee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. It adds no columns and does not bind
        ''' the typed column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so settings the source merely inherited are inherited
            ' again from whichever DataSet this table joins. The source table must belong to a
            ' DataSet, since each check reads table.DataSet; locales are compared by their string
            ' form.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever the DataSet's settings are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores the table from the serialized data,
        ''' and InitVars then binds the typed column fields by name, because this constructor does
        ''' not run InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the bound column field, letting callers address columns
        ''' without name strings; it returns Nothing if the field was never bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshTrnIDColumn() As DataColumn
            Get
                Return Me.columnqCshTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As DataColumn
            Get
                Return Me.columnqTranMethod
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
        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same field that InitVars binds for this column, so whatever name that column
        ''' has in Columns must match for this property to return a column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityPrincipleColumn() As DataColumn
            Get
                Return Me.columnMaturityPrinciple
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LiquidityProceedColumn() As DataColumn
            Get
                Return Me.columnLiquidityProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProceedColumn() As DataColumn
            Get
                Return Me.columnProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four date columns has its own accessor, and each returns only the DataColumn
        ''' object, not a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshTypeColumn() As DataColumn
            Get
                Return Me.columnqCshType
            End Get
        End Property
        
        ''' <summary>
        ''' The last accessor of the table works like the others: values are read or written through
        ''' a row using the returned column, not through the property itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
