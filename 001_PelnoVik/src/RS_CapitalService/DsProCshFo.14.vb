' Declares, inside the typed DataSet DsProCshFo, two strongly typed DataTable classes built on
' TypedTableBase: one whose six columns hold a fund, currency, date, total and category, and one
' whose many columns hold the fields of a cash placement slip. Each table binds its DataColumn
' objects to private fields, either by building them or by looking them up by name, and typed
' accessors and row helpers work through those fields. Row changes pass first through the base
' DataTable handlers and then out as typed events. A shared schema method registers the DataSet
' schema once per XmlSchemaSet and describes the table for XML serialization.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummarywithGLBankBalanceRow)
            
            ''' <summary>
            ''' Raised after a row has changed, with the typed row and the DataRowAction taken from
            ''' the base event arguments; OnRowChanged raises it only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowChanged As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, so a handler still sees the row's current values;
            ''' OnRowDeleting raises it after the base DataTable handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row is deleted; by then the row is in the Deleted state, so a handler
            ''' that reads its current values gets an exception from DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already made by this table, usually through
            ''' Newsp_GenCashProjectionSummarywithGLBankBalanceRow. A row that belongs to another
            ''' table, or one already in this table, is rejected by DataRowCollection.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
                ' Adding the row runs the column constraints, so a DBNull FundName or an
                ' over-length string fails here rather than when the row was created.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; the parameters must stay in the same order
            ''' as the columns are added in InitClass, because they are copied by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal FundName As String, ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal TotalSum As Decimal, ByVal Category As String) As sp_GenCashProjectionSummarywithGLBankBalanceRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows made by this table.
                Dim rowsp_GenCashProjectionSummarywithGLBankBalanceRow As sp_GenCashProjectionSummarywithGLBankBalanceRow = CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
                ' The array is positional: index 0 goes to FundName and index 5 to Category,
                ' matching the order of the Columns.Add calls in InitClass. Adding a column before
                ' the others would shift every value by one.
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, StockCurrency, SetDate, TotalSum, Category}
                ' Setting ItemArray converts each value to its column's type and checks MaxLength,
                ' so a StockCurrency such as "USDX" (4 characters against a limit of 3) throws
                ' here.
                rowsp_GenCashProjectionSummarywithGLBankBalanceRow.ItemArray = columnValuesArray
                ' The row is only detached until this call; if Add throws, the row stays detached
                ' and is not part of the table.
                Me.Rows.Add(rowsp_GenCashProjectionSummarywithGLBankBalanceRow)
                ' The same row object that is now in the table is returned, so later edits to it
                ' raise the change events.
                Return rowsp_GenCashProjectionSummarywithGLBankBalanceRow
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's schema without its rows, typed as this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and then copies the
                ' schema into it, so the column objects on the copy are not those the new
                ' instance's fields were first bound to.
                Dim cln As sp_GenCashProjectionSummarywithGLBankBalanceDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
                ' Rebinds the column fields by name to the columns the copy actually holds;
                ' without it the typed accessors on the clone would point at the wrong DataColumn
                ' objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by DataTable when it needs a new empty table of the same type, as in Clone,
            ''' so copies keep the typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GenCashProjectionSummarywithGLBankBalanceDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the column of the same name in the Columns collection.
            ''' A name that is not present yields Nothing for that field, so names here must match
            ''' those used in InitClass exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
                Me.columnCategory = MyBase.Columns("Category")
            End Sub
            
            ''' <summary>
            ''' Creates the six columns in a fixed order and sets their constraints; the order fixes
            ''' the positions used by the ItemArray in the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column an XML child element rather than an
                ' attribute when the table is written or read as XML.
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' SetDate holds a Date and TotalSum a Decimal; values in the ItemArray are
                ' converted to these types, so a value that cannot be converted throws when the
                ' row is filled.
                Me.columnSetDate = New Global.System.Data.DataColumn("SetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New Global.System.Data.DataColumn("TotalSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                ' FundName is the only column here that rejects DBNull; the other five accept a
                ' missing value.
                Me.columnFundName.AllowDBNull = false
                ' String columns reject values longer than MaxLength: FundName up to 350
                ' characters, qFundCode up to 15, StockCurrency up to 3.
                Me.columnFundName.MaxLength = 350
                Me.columnqFundCode.MaxLength = 15
                Me.columnStockCurrency.MaxLength = 3
                ' Category is read-only, so once a row is in the table its Category cannot be
                ' changed through the row; any value it has must be in place by the time the row
                ' is added.
                Me.columnCategory.ReadOnly = true
                Me.columnCategory.MaxLength = 40
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with this table's schema; it is not in the table until
            ''' it is passed to Addsp_GenCashProjectionSummarywithGLBankBalanceRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummarywithGLBankBalanceRow() As sp_GenCashProjectionSummarywithGLBankBalanceRow
                Return CType(Me.NewRow,sp_GenCashProjectionSummarywithGLBankBalanceRow)
            End Function
            
            ''' <summary>
            ''' Overriding this makes every row the table creates, including rows made while loading
            ''' or merging data, an instance of the typed row class, which the casts in the event
            ''' methods rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GenCashProjectionSummarywithGLBankBalanceRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class this table produces, used when it builds arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenCashProjectionSummarywithGLBankBalanceRow)
            End Function
            
            ''' <summary>
            ''' Forwards RowChanged as the typed event; the base call comes first so handlers on the
            ''' plain RowChanged event run before handlers on the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers what kind of change took place, such as an add, a
                    ' change or a commit; the row is cast to the typed class.
                    RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanged(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards RowChanging, which fires before the change is applied, so a handler that
            ''' throws can stop the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowChanging(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards RowDeleted after the base handlers have run, in the same way as
            ''' OnRowChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleted(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards RowDeleting before the row is marked deleted, in the same way as
            ''' OnRowChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummarywithGLBankBalanceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummarywithGLBankBalanceRowDeleting(Me, New sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummarywithGLBankBalanceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, as Delete followed by
            ''' AcceptChanges would, so no row in the Deleted state remains for a later update to
            ''' act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummarywithGLBankBalanceRow(ByVal row As sp_GenCashProjectionSummarywithGLBankBalanceRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute on the table classes, it gives the XML type used
            ''' when the table is serialized on its own. It returns a complex type that holds any
            ''' XML Schema content plus one diffgram, and it makes sure the DataSet's schema is in
            ''' xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet supplies the namespace and schema that are written into the
                ' type; its data is never used.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard allows from zero to any number of elements from the XML
                ' Schema namespace, which is where an inline schema goes.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and otherwise accepts it.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram element that holds the rows; MinOccurs 1
                ' with the default MaxOccurs of 1 allows exactly one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and this table's type name, so a
                ' reader can tell which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionSummarywithGLBankBalanceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs at most once for an equal schema; the branch
                ' below looks for one already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Each schema is serialized into a memory stream so two schemas can be
                    ' compared as bytes rather than as objects.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate from xs is
                        ' written into s2 in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps the bytes of an earlier
                            ' candidate from being compared again.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates whose serialized length equals that of the DataSet
                            ' schema are compared byte by byte; the others are skipped.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, because writing left their positions
                                ' at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' pair that differs or when s1 runs out; the body is empty because
                                ' the condition does the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match: the schema is
                                ' already in xs, so the type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally, so the early Return inside the loop
                        ' still releases them.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema was taken as a match, including when xs has no
                ' schema with this target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class rptCshPlacementSlipToTrusteeDataTable
            Inherits Global.System.Data.TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
            
            ''' <summary>
            ''' One private field per column; the table fills them when it is built or rebound, and
            ''' the public ...Column properties return them unchanged.
            ''' </summary>
            Private columnqCshTrnID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnMaturityPrinciple As Global.System.Data.DataColumn
            
            Private columnFaceValue As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnLiquidityProceed As Global.System.Data.DataColumn
            
            Private columnProceed As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqCshType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnSourceBankAccNo As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustodianFee As Global.System.Data.DataColumn
            
            Private columnUploaded As Global.System.Data.DataColumn
            
            Private columnErrDesc As Global.System.Data.DataColumn
            
            Private columnqOrderBreachID As Global.System.Data.DataColumn
            
            Private columnRolloverFlag As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnFIDealer As Global.System.Data.DataColumn
            
            Private columnInterestRM As Global.System.Data.DataColumn
            
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnPrintPageFlag As Global.System.Data.DataColumn
            
            Private columnCPAccNo As Global.System.Data.DataColumn
            
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnCPContactPerson As Global.System.Data.DataColumn
            
            Private columnCPAddress As Global.System.Data.DataColumn
            
            Private columnCPPostCode As Global.System.Data.DataColumn
            
            Private columnCPStateName As Global.System.Data.DataColumn
            
            Private columnCPCityName As Global.System.Data.DataColumn
            
            Private columnTrusteeCode As Global.System.Data.DataColumn
            
            Private columnTrusteeName As Global.System.Data.DataColumn
            
            Private columnTrusteeContactCP As Global.System.Data.DataColumn
            
            Private columnTrusteeAddress As Global.System.Data.DataColumn
            
            Private columnTrusteePostCode As Global.System.Data.DataColumn
            
            Private columnTrusteeCityName As Global.System.Data.DataColumn
            
            Private columnTrusteeStateName As Global.System.Data.DataColumn
            
            Private columnSourceBankCode As Global.System.Data.DataColumn
            
            Private columnCshTypeDesc As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnAdjustment As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named rptCshPlacementSlipToTrustee with all its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "rptCshPlacementSlipToTrustee"
                ' BeginInit and EndInit wrap the column setup so the table applies its settings
                ' together once InitClass has finished, instead of after every single change.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Makes a table that takes its name and settings from an existing DataTable, without
            ''' copying any columns or rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides the value of its DataSet, so values it merely inherits stay inherited
                ' in the new table. The source table must belong to a DataSet, because
                ' table.DataSet is read without a check for Nothing.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their names, so two culture objects for the same
                ' culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, since they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used by binary deserialization; the base constructor restores the columns and rows
            ''' from the serialized data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The columns restored by the base constructor are new objects, so the fields are
                ' bound to them by name before the typed accessors are used.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the DataColumn held in its field, for code that needs
            ''' the column object itself rather than a value; it is Nothing if binding by name found
            ''' no such column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, RateColumn only reads the field and never creates or looks
            ''' up a column, so it reflects whatever the last build or rebind stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityPrincipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityPrinciple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiquidityProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLiquidityProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProceed
                End Get
            End Property
            
            ''' <summary>
            ''' The date columns are reached the same way; the column's data type is set where the
            ''' column is built, not by the accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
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
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            ''' <summary>
            ''' qCPCodeColumn follows the same pattern as the other accessors and returns the field
            ''' bound for the qCPCode column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
