' Defines two strongly typed tables nested in the DsProCshFo dataset: a read-oriented fund
' position view and a cash position transaction table. Each table keeps one private DataColumn
' field per column. InitClass creates those columns and their constraints on a new table. InitVars
' rebinds the fields by column name after a clone or deserialization, so both paths must leave the
' fields pointing at the table's own columns. Row events from the base DataTable are re-raised as
' typed events carrying the typed row, and GetTypedTableSchema supplies the table's XML schema
' while adding the dataset schema to a schema set at most once.
Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCshMstFundViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetCshMstFundViewRow)
        
        ''' <summary>
        ''' Each column field holds the DataColumn whose name matches it. It is set either by
        ''' InitClass, which creates the column, or by InitVars, which finds an existing column by
        ''' name. The typed accessors read these fields, so a field left unset makes its accessor
        ''' return Nothing.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnFreezeUnit As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnqKLSESector As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnUnGnL As Global.System.Data.DataColumn
        
        Private columnTTrade As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnSectorName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanging before an edit, add or other row action completes. Handlers
        ''' receive the typed row and the DataRowAction. An exception thrown by a handler propagates
        ''' out of the operation that triggered it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GetCshMstFundViewRowChanging As GetCshMstFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base table has finished processing the row action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GetCshMstFundViewRowChanged As GetCshMstFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting when Delete is called on a row, before the row state becomes
        ''' Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GetCshMstFundViewRowDeleting As GetCshMstFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked Deleted. Most column values of a
        ''' deleted row can no longer be read through its current version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event GetCshMstFundViewRowDeleted As GetCshMstFundViewRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that is already filled in, normally one from NewGetCshMstFundViewRow.
        ''' Rows.Add checks the non-null constraints set in InitClass at this point and rejects a
        ''' row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The parameter order must match the column order
        ''' created in InitClass, because the values are assigned by position. Numeric and Date
        ''' parameters are value types, so passing Nothing for one gives zero or Date.MinValue
        ''' rather than a database null. This overload therefore always fills the PurchaseDate,
        ''' MaturityDate, Price and PurchaseYTM columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowGetCshMstFundViewRow As GetCshMstFundViewRow = CType(Me.NewRow,GetCshMstFundViewRow)
            ' Position in this array is column index. For example, the eighth value, qKLSESector,
            ' lands in column index 7, the eighth column added in InitClass. Reordering either
            ' list silently shifts values into the wrong columns or causes type conversion errors.
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, UnitFaceValue, FreezeUnit, MarketValueFC, CostFC, CostSC, qKLSESector, Price, UnGnL, TTrade, AccruedInterest, qAssetClass, PurchaseDate, PurchaseYTM, MaturityDate, qMasterID, qIntSector, StockCurrency, SectorName}
            ' The values are set while the row is still detached, so the ReadOnly columns can
            ' still take their initial values here. Once the row is in the table, those columns
            ' reject changes.
            rowGetCshMstFundViewRow.ItemArray = columnValuesArray
            ' Column constraints such as AllowDBNull are enforced here. A failure leaves the row
            ' detached and the exception reaches the caller.
            Me.Rows.Add(rowGetCshMstFundViewRow)
            Return rowGetCshMstFundViewRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data into a table made by CreateInstance.
        ''' InitVars then looks the columns up by name on the copy, so the private fields and typed
        ''' accessors refer to the copy's own DataColumn objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCshMstFundViewDataTable = CType(MyBase.Clone,GetCshMstFundViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new empty table of the same kind, for
        ''' example during Clone or Copy. The result therefore stays a GetCshMstFundViewDataTable
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCshMstFundViewDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name against columns that already exist, without creating
        ''' any. The string indexer of DataColumnCollection returns Nothing for an unknown name. A
        ''' renamed or missing column therefore leaves its field as Nothing instead of raising an
        ''' error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        ''' <summary>
        ''' Creates the twenty columns in a fixed order, and that order is the positional order the
        ''' value-array overload of AddGetCshMstFundViewRow depends on. MappingType.Element makes
        ''' each column serialize as a child element in XML output. Constraints are applied only
        ''' after all columns have been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreezeUnit)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnL)
            Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTrade)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
            ' The non-null columns are qStockCode, Price, PurchaseDate, PurchaseYTM, MaturityDate
            ' and qMasterID. A row reaching Rows.Add with DBNull in any of them is refused.
            ' MaxLength bounds string values; for example, a four-character StockCurrency is
            ' rejected against the limit of 3.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 200
            ' These amount and count columns can receive values when a row is built, but assigning
            ' to them on a row already in the table throws. They are effectively fixed once
            ' loaded.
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
        
        ''' <summary>
        ''' Returns a detached typed row with every column at its default. The caller fills it in
        ''' and then passes it to AddGetCshMstFundViewRow; until then it is not part of Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewGetCshMstFundViewRow() As GetCshMstFundViewRow
            Return CType(Me.NewRow,GetCshMstFundViewRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row this table creates is a GetCshMstFundViewRow.
        ''' The CType casts elsewhere in this class rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCshMstFundViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds. The base uses it when it creates row
        ''' arrays, for example for Select results.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCshMstFundViewRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers on the untyped RowChanged event fire before the
        ''' typed one. The null check on the event's backing delegate skips allocating the typed
        ''' event arguments when nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCshMstFundViewRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCshMstFundViewRowChanged(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but this runs before the change is applied. An exception
        ''' from a typed handler therefore stops the pending action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCshMstFundViewRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCshMstFundViewRowChanging(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base notification after a row is marked Deleted. The row object is still
        ''' passed, but it no longer holds readable current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCshMstFundViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCshMstFundViewRowDeleted(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked Deleted, while its current values can still be read by
        ''' handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCshMstFundViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCshMstFundViewRowDeleting(Me, New GetCshMstFundViewRowChangeEvent(CType(e.Row,GetCshMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' No deletion is then recorded for a later update, and the row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveGetCshMstFundViewRow(ByVal row As GetCshMstFundViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. The type is a sequence of any number of
        ''' elements from the XML Schema namespace, followed by at least one element from the
        ''' diffgram namespace, both validated laxly. Two fixed attributes carry the dataset
        ''' namespace and the table type name. As a side effect, the dataset's own schema is added
        ''' to xs unless an identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema, which do not depend on any data.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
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
            ' Schemas are compared by their serialized bytes rather than by reference, because
            ' each call produces a new XmlSchema object. When two tables of the same dataset are
            ' exported into one set, the second call finds the byte-identical schema added by the
            ' first and returns early instead of adding a duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema with that target namespace exists yet, the comparison is skipped and
            ' the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate dataset schema is written once, and each existing schema is
                    ' compared against this buffer.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each existing schema in the namespace. Truncating it to
                        ' zero keeps bytes from a longer previous schema from remaining at the
                        ' end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match. For example, a 4200-byte and a 4180-byte
                        ' schema are rejected here without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. The loop body is empty because all the work
                            ' happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only when every byte matched. A mismatch
                            ' stops the loop early, leaving Position short of Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit path, including the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte.
            ' Adding a different schema under the same target namespace still happens here.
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
        Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnRow)
        
        ''' <summary>
        ''' Column fields for the transaction table follow the same rule as in the view table. They
        ''' are filled by InitClass for a new table or by InitVars after deserialization, and the
        ''' typed accessors below return them directly.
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
        
        Private columnOmgeoFlag As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnRolloverFlag As Global.System.Data.DataColumn
        
        Private columnTenor As Global.System.Data.DataColumn
        
        Private columnFIDealer As Global.System.Data.DataColumn
        
        Private columnInterestRM As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnFoCshAccruedValuation As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table named FoCshPositionTrn. BeginInit and EndInit wrap InitClass so
        ''' the columns and constraints are set up in initialization mode and finished together at
        ''' EndInit. The table name must match what the dataset and its XML use to locate this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCshPositionTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning dataset's value, so a matching setting
        ''' keeps following the dataset. The source table must belong to a dataset, because
        ''' table.DataSet is dereferenced without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, two distinct CultureInfo objects
            ' for the same culture compare equal, and the table then keeps inheriting the
            ' dataset's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since neither is compared
            ' with the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used by binary deserialization. The base constructor restores the columns from the
        ''' stream, and InitVars then binds the private fields to them by name. Without that step,
        ''' every typed accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields with no lookup. They are only meaningful
        ''' after InitClass or InitVars has run on this instance, and they are the handles that code
        ''' should pass to Select, Compute or typed row members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCshTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        ''' <summary>
        ''' The accessor is named MaturityPrinciple, like its column. Renaming either one breaks
        ''' code that binds by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaturityPrincipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityPrinciple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, this returns the field set during initialization. It reflects
        ''' a column renamed later through the DataColumn object itself, because the field holds the
        ''' column rather than its name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
