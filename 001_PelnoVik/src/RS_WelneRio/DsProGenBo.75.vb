' Defines two strongly typed tables nested in the DsProGenBo DataSet: a 29-column table of bond
' holding rows with its add, clone, event and schema members, and a wider v_LorvoVexPositionMstHst
' table with its column fields, constructors and column accessors. A table built with its default
' constructor gets its columns from InitClass. A clone or a deserialized table already has its
' columns, so InitVars binds the cached column fields to them by name. Every row the table creates
' comes from NewRowFromBuilder, which is why the casts of base rows to the typed row class
' succeed. Row changes and deletions go through the base DataTable handlers first and are then
' raised again as typed events. GetTypedTableSchema describes the table for XML serialization and
' adds the DataSet's schema to the caller's schema set only when no byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base table has handled the deletion. By then the row is
        ''' in the Deleted state, or Detached if it had never been accepted. Reading its current
        ''' values in a handler throws DeletedRowInaccessibleException, so handlers must ask for the
        ''' Original version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one from
        ''' NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow. DataRowCollection.Add
        ''' throws if the row already belongs to a table, this one included, so the same row object
        ''' cannot be added twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it. Each parameter is matched to a
        ''' column by position and not by name, so the 29 parameters must stay in the order in which
        ''' InitClass adds the columns. Most parameters are value types, so those columns always get
        ''' a value here and never DBNull. Only the string parameters can be passed as Nothing.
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            ' The row stays detached until it is added below.
            Dim rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            ' The array holds 29 values in InitClass column order. For example, position 0 goes to
            ' qMasterFlag (Integer) and position 28 goes to qInvType (String). If a column is
            ' added or moved without updating this array, values land in the wrong column or
            ' ItemArray throws on a type or length mismatch.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
            ' All values are set while the row is still detached, so no change events fire yet. A
            ' string longer than its column's MaxLength makes this assignment throw, for example a
            ' Status of two characters or a qFundCode of 16.
            rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with action Add. Through the
            ' overrides below, those also reach the typed Changing and Changed events.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Return rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance, but
        ''' not the rows. That new instance's cached column fields are still Nothing at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            ' Without this step the clone's column fields would stay Nothing, and every typed
            ' column accessor on the clone would return Nothing even though its columns exist.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh table, for example inside Clone.
        ''' Returning this typed class is what lets the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each cached column field to the existing column with the same name. The names
        ''' must match those used in InitClass. A name that is not found gives Nothing, because the
        ''' name indexer of DataColumnCollection returns Nothing for a missing column instead of
        ''' throwing.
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
        ''' Builds the schema for a new table, one column at a time. The order in which columns are
        ''' added fixes their ordinal positions, and the array in the Add overload depends on that
        ''' order. Column types here must agree with that overload's parameter types. For example,
        ''' UTFlag is Short and AccruedInterest is Double, not Decimal.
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
            ' MaxLength applies only to the string columns and is checked whenever a value is
            ' assigned. For example, qMasterID accepts up to 100 characters, and a 101-character
            ' value throws ArgumentException.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.MaxLength = 100
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.MaxLength = 50
            ' Status holds at most one character.
            Me.columnStatus.MaxLength = 1
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a new, empty typed row with this table's schema. The row is not part of the
        ''' table until it is passed to an Add method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this hook, so every row this table creates is the typed row class
        ''' and never a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it builds row arrays itself, for example the results
        ''' of Select, so those arrays can be cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' ones. The check on the event's backing field skips building the event arguments when
        ''' nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangedEvent) Is Nothing) Then
                ' The cast holds because every row in this table was created through
                ' NewRowFromBuilder. e.Action tells handlers whether the change was an Add, a
                ' Change, a Commit and so on.
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by a handler propagates out of the
        ''' call that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base deletion notice as the typed Deleted event declared above. The base
        ''' call comes first, as in the other overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row changes state, so its current values can still be read here, unlike
        ''' in the Deleted handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once and leaves it detached. Delete, by contrast,
        ''' only marks the row Deleted, so a removed row leaves no pending deletion behind to be
        ''' saved later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table during XML serialization. The
        ''' type's content is any number of elements from the XML Schema namespace, followed by
        ''' exactly one DiffGram element. Two fixed attributes record the DataSet's namespace and
        ''' the table's type name. As a side effect, the DataSet's own schema is added to xs unless
        ''' an identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' With MinOccurs 0 and MaxOccurs Decimal.MaxValue, which the schema object model
            ' treats as unbounded, the inline schema part may be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one DiffGram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means a document that gives this attribute any other value fails
            ' validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schemas are compared by their written bytes and not by object identity, because a
            ' schema added earlier by another caller is a different object with the same content.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds at least one schema with the same
            ' target namespace. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate from xs is
                    ' written in turn into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of the previous candidate
                        ' from being mixed into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, so only candidates of
                        ' equal size are compared byte by byte. Equal lengths also mean s2 cannot
                        ' run out before s1 does.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams together. The loop stops at the first
                            ' differing byte or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match leaves s1 at its end. For example, with two
                            ' 1200-byte schemas that differ at the 40th byte, both positions stop
                            ' at 40, which is not 1200, and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so nothing is added,
                                ' which avoids registering the same schema twice.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace, or when none of them matched byte
            ' for byte.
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
        ''' Each field caches one DataColumn of this table so the typed accessors can return it
        ''' without a lookup by name. A field is Nothing until it has been bound to its column.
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
        ''' TableName is set before the schema is built. BeginInit and EndInit bracket InitClass so
        ''' that the table completes its setup only once all columns have been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_LorvoVexPositionMstHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, but no columns or rows, from an existing table.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's, so a table that inherits them keeps inheriting them in this copy. The source
        ''' table must belong to a DataSet, because table.DataSet is dereferenced without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. Two distinct CultureInfo objects that
            ' are both named en-US therefore count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because the DataSet gives
            ' neither a value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table's schema and data from the serialized form.
        ''' InitVars runs afterwards, so it sees the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached HistoryDate column object, which gives typed code a way to reach the
        ''' column without a lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached qMasterID column object. Like the other accessors, it returns
        ''' whatever the field holds, including Nothing if the field was never bound.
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
