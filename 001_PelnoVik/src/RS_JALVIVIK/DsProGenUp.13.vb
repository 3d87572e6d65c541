' Defines typed ADO.NET tables for a DsProGenUp dataset: one whose rows hold 21 position values
' per stock (codes, dates, prices, costs, market values, gains and adjustments), and one holding
' six NAV-related columns. Rows are made by NewRow, which calls NewRowFromBuilder so they come
' back typed, and are added through the typed Add methods. Each row change passes through the
' overridden OnRow* hooks, which rebroadcast it as typed events. Column fields are bound by
' InitClass when a table is built and rebound by InitVars after Clone or deserialization, so the
' typed column accessors depend on that order. GetTypedTableSchema supplies the XML schema for
' serialization and adds the dataset schema to the caller's schema set at most once per identical
' copy.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectIncompleteValListRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted, with the row cast to the typed
        ''' row class and the same DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleting As pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion has happened, so the row it carries is
        ''' already in the Deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleted As pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEventHandler
        
        ''' <summary>
        ''' Adding goes through DataRowCollection.Add, so OnRowChanging and OnRowChanged run with
        ''' action Add and the typed Changing/Changed events fire around the insert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectIncompleteValListRow(ByVal row As pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            ' The row must come from this table's NewRow or
            ' NewpvLorvoVexPositionMstHstSelectIncompleteValListRow. A row that is already in a table
            ' is refused.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstSelectIncompleteValListRow( _
                    ByVal CheckType As String,  _
                    ByVal qMasterID As String,  _
                    ByVal HistoryDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal PriceCurr As Double,  _
                    ByVal ExchgRate As Double,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal Diminution As Decimal,  _
                    ByVal CloseCycle As Integer) As pvLorvoVexPositionMstHstSelectIncompleteValListRow
            ' NewRow calls NewRowFromBuilder below, which builds the typed row, so this cast
            ' cannot fail for rows made by this table.
            Dim rowpvLorvoVexPositionMstHstSelectIncompleteValListRow As pvLorvoVexPositionMstHstSelectIncompleteValListRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            ' Values are placed by position, so this order must match the column order in
            ' InitClass; for example, the ninth entry, UnitFaceValue, lands in the ninth column,
            ' which is typed Decimal.
            Dim columnValuesArray() As Object = New Object() {CheckType, qMasterID, HistoryDate, MarketValueDate, qFundCode, qStockCode, StockName, StockCurrency, UnitFaceValue, PriceCurr, ExchgRate, CostSC, CostFC, MarketValueSC, MarketValueFC, UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest, AmortAccreation, Diminution, CloseCycle}
            ' The whole row is filled while it is still detached; a string longer than its
            ' column's MaxLength or a value that cannot convert makes this assignment throw, and
            ' the row is then never added.
            rowpvLorvoVexPositionMstHstSelectIncompleteValListRow.ItemArray = columnValuesArray
            ' The insert raises the change events and applies any table constraints; if it throws,
            ' the caller gets no row back.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectIncompleteValListRow)
            ' The returned row is the one now in Rows, so later reads through it see the table's
            ' data.
            Return rowpvLorvoVexPositionMstHstSelectIncompleteValListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance, but the
            ' clone's typed column fields are still empty at this point.
            Dim cln As pvLorvoVexPositionMstHstSelectIncompleteValListDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectIncompleteValListDataTable)
            ' Without this rebinding, the clone's column fields would stay Nothing even though its
            ' Columns collection holds the columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable uses this during Clone and Copy, so those calls produce this
            ' typed class and not a plain DataTable.
            Return New pvLorvoVexPositionMstHstSelectIncompleteValListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, not by position, so a deserialized or cloned table
            ' rebinds correctly even if it was built elsewhere. A name that is not present gives
            ' Nothing for that field.
            Me.columnCheckType = MyBase.Columns("CheckType")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnDiminution = MyBase.Columns("Diminution")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the positions that ItemArray uses in
            ' AddpvLorvoVexPositionMstHstSelectIncompleteValListRow.
            Me.columnCheckType = New Global.System.Data.DataColumn("CheckType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add gives each column its position in turn: CheckType is first, qMasterID
            ' second, and so on up to CloseCycle as the twenty-first.
            MyBase.Columns.Add(Me.columnCheckType)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            ' PriceCurr and ExchgRate are Double while the cost and value columns are Decimal. The
            ' Add overload's parameter types follow this, so a value passed there keeps its
            ' column's type.
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiminution)
            ' CloseCycle is the only Integer column and sits last, matching the final entry of the
            ' value array in the Add overload.
            Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' Every column is ReadOnly, so values can only be given while a row is detached, as
            ' AddpvLorvoVexPositionMstHstSelectIncompleteValListRow does.
            Me.columnCheckType.ReadOnly = true
            ' MaxLength limits only the String columns. With StockCurrency at 3, a value such as a
            ' four-letter code is refused when it is set, and qMasterID accepts up to 100
            ' characters.
            Me.columnCheckType.MaxLength = 25
            Me.columnqMasterID.ReadOnly = true
            Me.columnqMasterID.MaxLength = 100
            Me.columnHistoryDate.ReadOnly = true
            Me.columnMarketValueDate.ReadOnly = true
            Me.columnqFundCode.ReadOnly = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
            Me.columnStockCurrency.ReadOnly = true
            Me.columnStockCurrency.MaxLength = 3
            Me.columnUnitFaceValue.ReadOnly = true
            Me.columnPriceCurr.ReadOnly = true
            Me.columnExchgRate.ReadOnly = true
            Me.columnCostSC.ReadOnly = true
            Me.columnCostFC.ReadOnly = true
            Me.columnMarketValueSC.ReadOnly = true
            Me.columnMarketValueFC.ReadOnly = true
            Me.columnUnrealisedGainsStock.ReadOnly = true
            Me.columnUnrealisedGainsExchg.ReadOnly = true
            Me.columnAccruedInterest.ReadOnly = true
            Me.columnAmortAccreation.ReadOnly = true
            Me.columnDiminution.ReadOnly = true
            Me.columnCloseCycle.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectIncompleteValListRow() As pvLorvoVexPositionMstHstSelectIncompleteValListRow
            ' The returned row is detached and has the table's schema. It is not part of Rows
            ' until it is passed to the Add overload that takes a row.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectIncompleteValListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates through NewRow comes from here, which is what makes the
            ' typed casts elsewhere in the class valid.
            Return New pvLorvoVexPositionMstHstSelectIncompleteValListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it needs to create arrays of rows of the correct
            ' typed class.
            Return GetType(pvLorvoVexPositionMstHstSelectIncompleteValListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so the standard RowChanged event fires before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' The event's backing field is checked first, so no typed argument object is built
            ' when no handler is attached.
            If (Not (Me.pvLorvoVexPositionMstHstSelectIncompleteValListRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowChanged(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied, so a handler that throws here stops
            ' the add or edit from completing.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectIncompleteValListRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowChanging(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event follows the base RowDeleted event and carries the same
            ' action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectIncompleteValListRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleted(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the row's state changes, giving typed handlers a chance to read the
            ' row's values before it is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectIncompleteValListRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleting(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectIncompleteValListRow(ByVal row As pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            ' Rows.Remove takes the row out of the table at once instead of leaving it marked
            ' Deleted, so the deletion is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type describes the table as an open sequence plus two fixed
            ' attributes; the real column layout is carried by the dataset schema added to xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which holds the inline schema, and is processed laxly.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires exactly one element from the diffgram namespace;
            ' MaxOccurs is left at its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins each attribute, so a schema reader can tell which dataset namespace
            ' and table type the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectIncompleteValListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs only when no byte-identical copy is already
            ' registered under the same target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized dataset schema once; each candidate schema is
                    ' written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated before each write to
                        ' keep the last candidate's bytes out.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until the end or the first differing
                            ' byte. For two 500-byte schemas that differ at index 10, the loop
                            ' stops with s1.Position at 11.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a run that reaches the end of s1 means every byte matched, and
                            ' then the existing schema is kept and xs is not changed.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return as well as when
                    ' the loop finishes without a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from xs or no registered copy matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAUPricingTrnGetMCRNAVDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetMCRNAVRow)
        
        ''' <summary>
        ''' Holds the column object returned by NAVColumn; the other five fields back their matching
        ''' properties in the same way.
        ''' </summary>
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnNAVCrCn As Global.System.Data.DataColumn
        
        Private columnCrAdj As Global.System.Data.DataColumn
        
        Private columnCnAdj As Global.System.Data.DataColumn
        
        Private columnReInvAdj As Global.System.Data.DataColumn
        
        Private columnIOPCRCNFXAdj As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns are built, and BeginInit/EndInit wrap InitClass
            ' so that setup is treated as initialization.
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnGetMCRNAV"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when it differs from the dataset's, so a table whose value
            ' matches keeps following the dataset's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as text; for example, two en-US locales count as
            ' equal, and the property is then left to follow the dataset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table overrides
            ' its dataset's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and data from the serialization stream;
            ' InitVars then rebinds the typed column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                ' These column properties return the stored fields directly, so they give Nothing
                ' if the fields have not been bound.
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVCrCnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVCrCn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IOPCRCNFXAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOPCRCNFXAdj
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetMCRNAVRow
            Get
                ' An index outside zero to Count minus one makes the Rows lookup throw before the
                ' cast runs.
                Return CType(Me.Rows(index),pBoAAAUPricingTrnGetMCRNAVRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnGetMCRNAVRowChanging As pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
