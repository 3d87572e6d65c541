' Defines two strongly typed tables nested in the DsProCshFo data set: a fund view table whose
' twenty columns are built, constrained and re-bound by name, and a cash position transaction
' table whose constructors and column properties follow the same pattern. Columns are created once
' by InitClass in the order that AddGetCshMstFundViewRow relies on when it fills ItemArray by
' position. After Clone or deserialization, InitVars points the cached column fields at the
' columns that already exist. The base table's row change notifications are re-raised as typed
' events, and GetTypedTableSchema supplies the XML schema used when a table is serialized on its
' own.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class GetCshMstFundViewDataTable
            Inherits TypedTableBase(Of GetCshMstFundViewRow)
            
            ''' <summary>
            ''' Each of the four typed events is raised by the matching OnRow... override below,
            ''' after the base DataTable has already raised its untyped event, and only when at
            ''' least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowChanging As GetCshMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowChanged As GetCshMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowDeleting As GetCshMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowDeleted As GetCshMstFundViewRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddGetCshMstFundViewRow( _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal FreezeUnit As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal qKLSESector As Short,  _
                        ByVal Price As Double,  _
                        ByVal UnGnL As Decimal,  _
                        ByVal TTrade As Integer,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal qAssetClass As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qMasterID As String,  _
                        ByVal qIntSector As Short,  _
                        ByVal StockCurrency As String,  _
                        ByVal SectorName As String) As GetCshMstFundViewRow
                ' NewRow builds its row through the NewRowFromBuilder override, so the result is
                ' always a GetCshMstFundViewRow and this cast cannot fail.
                Dim rowGetCshMstFundViewRow As GetCshMstFundViewRow = CType(Me.NewRow,GetCshMstFundViewRow)
                ' ItemArray assigns by position, so this order must match the column order in
                ' InitClass. For example, index 8 is Price, a Double; reordering either list would
                ' shift values into the wrong columns or cause a type conversion error.
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, UnitFaceValue, FreezeUnit, MarketValueFC, CostFC, CostSC, qKLSESector, Price, UnGnL, TTrade, AccruedInterest, qAssetClass, PurchaseDate, PurchaseYTM, MaturityDate, qMasterID, qIntSector, StockCurrency, SectorName}
                ' The row is still detached here, so the column checks in InitClass apply once it
                ' joins the table. A StockCurrency longer than 3 characters is rejected when it is
                ' set, and a null in a column with AllowDBNull = false fails when the row is
                ' added.
                rowGetCshMstFundViewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowGetCshMstFundViewRow)
                Return rowGetCshMstFundViewRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema through CreateInstance, but the cached column
                ' fields of the copy are still empty. InitVars re-binds them by name so the typed
                ' accessors on the clone refer to the clone's own columns.
                Dim cln As GetCshMstFundViewDataTable = CType(MyBase.Clone,GetCshMstFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets the cast in Clone, and any base
                ' Copy, produce a GetCshMstFundViewDataTable rather than a plain DataTable.
                Return New GetCshMstFundViewDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnTTrade = MyBase.Columns("TTrade")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSectorName = MyBase.Columns("SectorName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnFreezeUnit = New DataColumn("FreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New DataColumn("TTrade", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSectorName = New DataColumn("SectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                ' Six columns reject DBNull: qStockCode, Price, PurchaseDate, PurchaseYTM,
                ' MaturityDate and qMasterID. A row that leaves any of them null fails when it is
                ' added or when an edit ends.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                ' These eight value columns are read-only, so assigning to them on a row that
                ' already belongs to the table raises a ReadOnlyException. They can only be filled
                ' while the row is new, as AddGetCshMstFundViewRow does, or when data is loaded.
                Me.columnUnitFaceValue.ReadOnly = true
                Me.columnFreezeUnit.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.ReadOnly = true
                Me.columnCostSC.ReadOnly = true
                Me.columnPrice.AllowDBNull = false
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnAccruedInterest.ReadOnly = true
                ' MaxLength limits apply only to the string columns. For example, qAssetClass
                ' accepts at most 10 characters, so an 11-character value raises an
                ' ArgumentException when it is set.
                Me.columnqAssetClass.MaxLength = 10
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                ' StockCurrency is capped at 3 characters, so a three-letter code fits and a
                ' four-character value is rejected.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewGetCshMstFundViewRow() As GetCshMstFundViewRow
                ' Returns a detached row holding column defaults; it is not in the table until it
                ' is passed to AddGetCshMstFundViewRow or Rows.Add.
                Return CType(Me.NewRow,GetCshMstFundViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it creates, whether through NewRow or
                ' when loading data, which is why every row in Rows can be cast to
                ' GetCshMstFundViewRow.
                Return New GetCshMstFundViewRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates row arrays, so results such as
                ' Select can be cast to arrays of the typed row.
                Return GetType(GetCshMstFundViewRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so listeners on the untyped RowChanged event are
                ' notified before the typed event. The Nothing check skips building the typed
                ' event arguments when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.GetCshMstFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowChanged(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed, so an exception thrown by a handler
                ' propagates out of the add or edit that caused it.
                MyBase.OnRowChanging(e)
                If (Not (Me.GetCshMstFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowChanging(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' column values get a DeletedRowInaccessibleException and must use the Original
                ' version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.GetCshMstFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowDeleted(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.GetCshMstFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowDeleting(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
                ' Rows.Remove takes the row out of the collection entirely instead of leaving it
                ' in the Deleted state the way row.Delete does, so no pending delete remains for a
                ' later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Serves as the XmlSchemaProvider method. It returns a complex type made of an
                ' optional, repeatable inline schema element followed by one required diffgram
                ' element, with fixed attributes naming the data set namespace and this table
                ' type. Along the way it registers the whole data set schema in xs unless an
                ' identical copy is already there.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set instance is created here only to read its Namespace and its
                ' serializable schema; no data is placed in it.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema elements be
                ' absent or repeated any number of times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once because it carries the table's
                ' rows and row states.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace and tableTypeName attributes ties the serialized table to
                ' this data set's namespace and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "GetCshMstFundViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is written
                ' to a stream and compared byte for byte with this data set's schema. A second
                ' call for another table of the same data set therefore finds an identical schema
                ' and returns early instead of adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes left over from a longer
                            ' earlier schema from making the lengths or contents appear to differ.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be equal, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops at the
                                ' end of s1 or at the first byte where the two streams differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as on
                        ' normal completion of the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or none of them matched byte
                ' for byte; the data set schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshPositionTrnDataTable
            Inherits TypedTableBase(Of FoCshPositionTrnRow)
            
            ''' <summary>
            ''' Each field caches one DataColumn of the table. The ...Column properties below return
            ''' these references directly, so they hold Nothing until the field has been bound to a
            ''' column.
            ''' </summary>
            Private columnqCshTrnID As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqTranMethod As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnRate As DataColumn
            
            Private columnMaturityPrinciple As DataColumn
            
            Private columnFaceValue As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnLiquidityProceed As DataColumn
            
            Private columnProceed As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqCshType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnSourceBankAccNo As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnCustodianCode As DataColumn
            
            Private columnCustodianFee As DataColumn
            
            Private columnUploaded As DataColumn
            
            Private columnOmgeoFlag As DataColumn
            
            Private columnErrDesc As DataColumn
            
            Private columnqOrderBreachID As DataColumn
            
            Private columnRolloverFlag As DataColumn
            
            Private columnTenor As DataColumn
            
            Private columnFIDealer As DataColumn
            
            Private columnInterestRM As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnFoCshAccruedValuation As DataColumn
            
            Private columnDealerKeyInDate As DataColumn
            
            Private columnDealerKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before the columns are built. BeginInit and EndInit bracket the
                ' column setup so the table treats it as initialization and defers its processing
                ' until EndInit.
                Me.TableName = "FoCshPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. Otherwise the new table keeps inheriting the
                ' setting from whatever data set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no data set default to fall back on, so they are
                ' copied without a check.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table, its columns and rows from the
                ' serialized state without running InitClass. InitVars runs afterwards so that
                ' lookups against Columns find columns that already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property hands back the cached field, so callers can use the column
            ''' object itself in lookups, Select expressions or binding without repeating its name
            ''' as a string.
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
            
            ''' <summary>
            ''' SettCurrencyColumn follows the same pattern: it returns the cached field, which is
            ''' Nothing until bound, so callers should not reach it before construction has
            ''' finished.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
