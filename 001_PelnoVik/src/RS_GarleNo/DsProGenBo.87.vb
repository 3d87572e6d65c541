' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet. Each one caches a
' DataColumn field per named column and exposes typed access to those columns. InitClass creates
' the columns in a fixed order, and the positional row-adding overload depends on that order.
' InitVars later re-binds the cached fields by name after cloning or deserialization. Rows are
' always built through NewRowFromBuilder, so the row-event overrides can safely cast base events
' into typed events. GetTypedTableSchema supplies the XML schema type used when a table is
' serialized on its own, and adds the dataset schema to the caller's set unless a byte-identical
' copy is found.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the base RowDeleted event, carrying the typed row and
            ''' the action. Handlers see the row already in the Deleted state, so current-version
            ''' values can no longer be read from it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller has already filled. Build it with
            ''' NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow on this same
            ''' table, because DataRowCollection.Add rejects a row that belongs to another table or
            ''' is already in this one. Adding it raises the RowChanging and RowChanged events with
            ''' the Add action, which the overrides below re-raise as typed events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can keep a
            ''' reference. The parameters are non-nullable value types and strings, so this overload
            ''' cannot store DBNull in the Date, Decimal, Double, Short or Integer columns. Use the
            ''' row-based overload and set nulls on the row when a column must stay empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow( _
                        ByVal qMasterFlag As Integer,  _
                        ByVal HistoryDate As Date,  _
                        ByVal ParcelID As String,  _
                        ByVal qMasterID As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal qStockCode As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal AccruedInterest As Double,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal UTFlag As Short,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal TTLUnit As Double,  _
                        ByVal NewMarketValueSC As Decimal,  _
                        ByVal TotalFreezeUnit As Decimal,  _
                        ByVal qInvType As String) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
                ' NewRow returns a detached row of the typed class, because the base table
                ' constructs it through NewRowFromBuilder. The row is not yet part of Rows, so
                ' nothing is visible to readers of the table at this point.
                Dim pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                ' The values are matched to columns by position, not by name. This order must stay
                ' identical to the order in which InitClass adds the 29 columns, qMasterFlag first
                ' and qInvType last. Swapping two entries, for example CostSC and CostFC, would
                ' silently store each value in the other column, since both are Decimal.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
                ' Assigning ItemArray converts each value to its column's type and enforces
                ' MaxLength on string columns. For example, a Status of "AB" exceeds MaxLength 1
                ' and throws before the row is ever added, leaving the table unchanged.
                pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowRow.ItemArray = columnValuesArray
                ' Only at this point does the row join the table and fire the Add change events.
                ' If the ItemArray assignment above failed, no row is added.
                Me.Rows.Add(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowRow)
                Return pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its rows. The base Clone creates the new
            ''' instance through CreateInstance and copies the columns into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
                ' The base clone sets up columns in the new table but does not touch this class's
                ' cached column fields. InitVars re-reads each field by name from the clone's own
                ' Columns collection, so the clone's typed accessors point at the clone's columns
                ' and not at column objects belonging to another table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a fresh empty instance, for example
            ''' during Clone. Returning the typed class keeps copies strongly typed, so the CType in
            ''' Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by looking up the column name in the existing
            ''' Columns collection. It creates nothing. The string indexer returns Nothing for an
            ''' absent name, so renaming a column in InitClass without updating it here leaves that
            ''' field as Nothing and breaks its typed accessor. Clone and deserialization call this
            ''' because their columns are built outside InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnTTLUnit = MyBase.Columns("TTLUnit")
                Me.columnNewMarketValueSC = MyBase.Columns("NewMarketValueSC")
                Me.columnTotalFreezeUnit = MyBase.Columns("TotalFreezeUnit")
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
            ''' <summary>
            ''' Creates each column with its .NET type, no expression and element mapping, so it is
            ''' written as a child XML element. The columns are added in the order that defines
            ''' their ItemArray positions. Any column inserted, removed or reordered here must be
            ''' mirrored in the value array of the positional Add overload and in InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnTTLUnit = New Global.System.Data.DataColumn("TTLUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTLUnit)
                Me.columnNewMarketValueSC = New Global.System.Data.DataColumn("NewMarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValueSC)
                Me.columnTotalFreezeUnit = New Global.System.Data.DataColumn("TotalFreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalFreezeUnit)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' MaxLength is enforced on assignment to these String columns, and a longer value
                ' throws an ArgumentException. The non-string columns have no length limit set.
                Me.columnParcelID.MaxLength = 50
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.MaxLength = 50
                ' Status holds at most one character, so any multi-character code is rejected when
                ' the row is written, not when it is saved.
                Me.columnStatus.MaxLength = 1
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with column defaults. The caller fills it and then
            ''' passes it to the row-based Add overload, and until then the row is not in Rows and
            ''' raises no table events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            End Function
            
            ''' <summary>
            ''' Every row the base table creates, whether through NewRow, loading or merging, is
            ''' constructed here. That is why casts of rows from this table to the typed row class
            ''' succeed throughout the class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, so internal code that needs the row
            ''' type rather than an instance, such as typed row arrays, uses the right class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the untyped RowChanged event fires before the typed
            ''' one. The cast relies on NewRowFromBuilder having produced the row. VB's RaiseEvent
            ''' does nothing when no handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before a change is committed to the row, after the base RowChanging event.
                ' An exception thrown by a handler propagates out of the change and stops it.
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked deleted. The base event fires first, then the typed event
            ''' with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before deletion takes effect, which lets handlers still read the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove deletes the row and accepts the change at once, so unlike
            ''' calling Delete on the row, no Deleted row remains for a data adapter to send as a
            ''' pending deletion. The deleting and deleted events still fire on the way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema type for this table when it is XML-serialized standalone, as
            ''' named by the XmlSchemaProvider attribute pattern. The type carries a sequence and
            ''' two fixed attributes, and the method makes sure the full dataset schema is present
            ''' in the caller's schema set xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance is created only to read its Namespace and
                ' serializable schema, so each call pays for building a full dataset.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first particle accepts any number of elements from the XML Schema namespace,
                ' zero or more, validated laxly, so inline schema content may appear or be absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value XmlSchemaParticle uses to mean an unbounded
                ' maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires at least one element from the diffgram namespace,
                ' which carries the row data with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' This fixed attribute ties the table type to the dataset's XML namespace, so a
                ' reader can match the serialized table back to the right dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed type name lets a reader identify which typed table class to
                ' instantiate. It must match the class name exactly.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable is called on the throwaway dataset to obtain its XML
                ' schema, which is then checked against and possibly added to xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema with the same target namespace is a
                ' duplicate check needed. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams hold the serialized bytes of the dataset schema (s1) and
                    ' of each candidate from xs (s2), so schemas are compared by content rather
                    ' than by reference.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once and then reused for every
                        ' comparison.
                        dsSchema.Write(s1)
                        ' Only the schemas registered under the same target namespace are
                        ' candidates for a match.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from lingering in the buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out equality cheaply, before any byte is
                            ' compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams byte by byte, stopping at the end of s1 or at
                                ' the first pair of bytes that differ. The loop body is empty
                                ' because the condition itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position reached its end, the candidate is treated as
                                ' the same schema, and the type is returned without adding
                                ' dsSchema again. The Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both streams are
                        ' closed whether or not a match was found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate matched, or none existed, so the dataset schema is registered in xs
                ' before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Each private field caches the DataColumn for one column of the table. The
            ''' constructors fill these through InitClass or InitVars, and the typed column
            ''' properties return them unchanged.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnKLSESectorName As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnqManagerCode As Global.System.Data.DataColumn
            
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnCshTypeDesc As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnFG1 As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnValuationMethod As Global.System.Data.DataColumn
            
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnqIssuerGrpCode As Global.System.Data.DataColumn
            
            Private columnISINCode As Global.System.Data.DataColumn
            
            Private columnUnGnL As Global.System.Data.DataColumn
            
            Private columnAmortYTM As Global.System.Data.DataColumn
            
            Private columnAccIntFx As Global.System.Data.DataColumn
            
            Private columnDrAccIntFx As Global.System.Data.DataColumn
            
            Private columnCrAccIntFx As Global.System.Data.DataColumn
            
            Private columnAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnDrAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnCrAmortAccreFX As Global.System.Data.DataColumn
            
            Private columnWTHTax As Global.System.Data.DataColumn
            
            Private columnDrWTHTax As Global.System.Data.DataColumn
            
            Private columnCrWTHTax As Global.System.Data.DataColumn
            
            Private columnAmortAccreationSC As Global.System.Data.DataColumn
            
            Private columnAccruedInterestSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its full column set. TableName is set before
            ''' initialization so the columns are created under the final name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "v_LorvoVexPositionMstHst"
                ' BeginInit and EndInit bracket the column setup so the table treats it as one
                ' initialization step and finishes any deferred work at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table and adds no columns. table
            ''' must belong to a DataSet, since table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. For example, a table whose locale matches its
                ' dataset's is left alone, so this table keeps inheriting that setting from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two different CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores columns and rows
            ''' from info, and InitVars then binds the cached fields to those restored columns by
            ''' name, because InitClass is not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column for typed access and expressions. It is Nothing if
            ''' InitVars found no column with this name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as HistoryDateColumn. The field is set by InitClass on construction, or
            ''' rebound by InitVars after a clone or deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            
            
        End Class
        
    End Class
    
End Namespace
