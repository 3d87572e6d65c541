' Defines typed ADO.NET tables for a cash and fund dataset. GetCshMstFundViewDataTable carries a
' twenty-column holdings view: typed add and remove, clone and row-factory overrides, forwarding
' of DataTable row events as typed events, and an XML schema provider that registers the dataset
' schema at most once per schema set. FoCshPositionTrnDataTable declares the columns of a
' transaction table, with constructors for new, copied and deserialized tables and read-only
' accessors for its columns. Either InitClass or InitVars must fill the cached column fields
' before the typed accessors give useful results. InitClass does this when the schema is built,
' and InitVars re-binds them by name after Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class GetCshMstFundViewDataTable
            Inherits TypedTableBase(Of GetCshMstFundViewRow)
            
            ''' <summary>
            ''' Raised by OnRowChanging after the base handler runs, before a change is committed to
            ''' a row. The event carries the row already cast to GetCshMstFundViewRow and the
            ''' DataRowAction taken from the base event args.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowChanging As GetCshMstFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged once a change has been applied, so handlers see the row's new
            ''' values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowChanged As GetCshMstFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row still holds its current values and can be read
            ''' normally.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowDeleting As GetCshMstFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the row has entered the Deleted state. Reading its
            ''' current values then throws DeletedRowInaccessibleException, so handlers should read
            ''' the Original version instead.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event GetCshMstFundViewRowDeleted As GetCshMstFundViewRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddGetCshMstFundViewRow(ByVal qStockCode As String, ByVal StockName As String, ByVal UnitFaceValue As Decimal, ByVal FreezeUnit As Decimal, ByVal MarketValueFC As Decimal, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal qKLSESector As Short, ByVal Price As Double, ByVal UnGnL As Decimal, ByVal TTrade As Integer, ByVal AccruedInterest As Decimal, ByVal qAssetClass As String, ByVal PurchaseDate As Date, ByVal PurchaseYTM As Double, ByVal MaturityDate As Date, ByVal qMasterID As String, ByVal qIntSector As Short, ByVal StockCurrency As String, ByVal SectorName As String) As GetCshMstFundViewRow
                Dim rowGetCshMstFundViewRow As GetCshMstFundViewRow = CType(Me.NewRow,GetCshMstFundViewRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, UnitFaceValue, FreezeUnit, MarketValueFC, CostFC, CostSC, qKLSESector, Price, UnGnL, TTrade, AccruedInterest, qAssetClass, PurchaseDate, PurchaseYTM, MaturityDate, qMasterID, qIntSector, StockCurrency, SectorName}
                ' The row is still detached here, so the ItemArray assignment may fill the columns
                ' marked ReadOnly. Once the row has been added, those columns reject changes.
                rowGetCshMstFundViewRow.ItemArray = columnValuesArray
                ' Adding enforces the column rules. A Nothing stock code or master ID is rejected
                ' because those columns disallow DBNull.
                Me.Rows.Add(rowGetCshMstFundViewRow)
                Return rowGetCshMstFundViewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies only the schema, obtaining the new object through
                ' CreateInstance. The clone's column fields are still unset at that point.
                Dim cln As GetCshMstFundViewDataTable = CType(MyBase.Clone,GetCshMstFundViewDataTable)
                ' Re-binds the clone's fields to its own columns. Without this step the typed
                ' accessors on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base Clone and Copy so they produce this typed subclass. The CType
                ' in Clone depends on it.
                Return New GetCshMstFundViewDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' Constraints are set after all columns exist. Six columns disallow DBNull:
                ' qStockCode, Price, PurchaseDate, PurchaseYTM, MaturityDate and qMasterID. A row
                ' missing any of them cannot be added.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength caps string length. A 51-character stock code, or a four-letter value
                ' in StockCurrency with its limit of 3, is rejected when assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                ' The ReadOnly flags on the value and cost columns block assignment once a row is
                ' in the table. Writing such a column on an attached row throws ReadOnlyException.
                Me.columnUnitFaceValue.ReadOnly = true
                Me.columnFreezeUnit.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.ReadOnly = true
                Me.columnCostSC.ReadOnly = true
                Me.columnPrice.AllowDBNull = false
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnAccruedInterest.ReadOnly = true
                Me.columnqAssetClass.MaxLength = 10
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSectorName.MaxLength = 150
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewGetCshMstFundViewRow() As GetCshMstFundViewRow
                ' NewRow routes through NewRowFromBuilder, so the cast always succeeds. The
                ' returned row is detached until it is passed to AddGetCshMstFundViewRow.
                Return CType(Me.NewRow,GetCshMstFundViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Hook the base class uses for every row it creates, which makes all rows of this
                ' table typed rows.
                Return New GetCshMstFundViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Lets the base class build arrays of the typed row class, for example from
                ' Select.
                Return GetType(GetCshMstFundViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the plain RowChanged listeners fire before the
                ' typed event. The null check skips building the typed event args when nobody is
                ' listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.GetCshMstFundViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowChanged(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged. A handler that throws here aborts the pending
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.GetCshMstFundViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowChanging(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.GetCshMstFundViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowDeleted(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before deletion, so handlers can still read the row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.GetCshMstFundViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent GetCshMstFundViewRowDeleting(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
                ' Rows.Remove detaches the row completely rather than marking it Deleted. No
                ' delete is then left pending for an adapter update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs set to Decimal.MaxValue makes the schema
                ' content optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Requires at least one diffgram element, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "GetCshMstFundViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema already registered under the same target namespace is compared byte by
                ' byte with this one. Only an identical copy prevents the add; a different schema
                ' under the same namespace is still added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so leftovers from the previous
                            ' comparison cannot affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so those
                            ' candidates are skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until s1 is exhausted or a byte
                                ' differs. For example, if both are 500 bytes and byte 120
                                ' differs, the loop stops with Position at 121, short of 500, so
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshPositionTrnDataTable
            Inherits TypedTableBase(Of FoCshPositionTrnRow)
            
            ''' <summary>
            ''' Each column field is assigned when the schema is built or re-bound, and is returned
            ''' unchanged by its matching Column property.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the table's initialization completes
                ' only once all columns are defined.
                MyBase.New
                Me.TableName = "FoCshPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the source's DataSet, so matching
            ''' values stay inherited from the owning dataset. The source must belong to a DataSet,
            ''' or reading table.DataSet fails with a null reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name strings rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. Columns are not copied by
                ' this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the typed fields to them, since InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As DataColumn
                Get
                    ' Returns the cached field, which stays Nothing until InitClass or InitVars
                    ' has run. The other Column properties below follow the same rule.
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityPrincipleColumn() As DataColumn
                Get
                    Return Me.columnMaturityPrinciple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this hands out the live DataColumn. Changes made through
            ''' it, such as to MaxLength or AllowDBNull, alter the table's schema for every row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
