' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet. The first holds
' bond-holding rows with twenty-nine typed columns; the second holds cash-holding rows. Rows enter
' through the typed Add method, which makes a row with NewRow (the base table routes this through
' NewRowFromBuilder) and fills it by position through ItemArray, so the argument order must match
' the column order built in InitClass. InitClass creates the columns for a fresh table. InitVars
' only re-binds the cached column fields by name after cloning or deserialization, when the
' columns already exist. Base row change and delete notifications are re-raised as typed events,
' and GetTypedTableSchema supplies an XML schema type while registering the DataSet schema in the
' caller's schema set.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
        
        ''' <summary>
        ''' Creates a typed row, fills all twenty-nine columns in one assignment and appends it to
        ''' the table. Arguments reach columns strictly by position, so adding, removing or
        ''' reordering a column means changing this parameter list, the array below and InitClass
        ''' together. Every value-typed parameter is a plain Integer, Date, Decimal, Double or
        ''' Short, so this method cannot leave those columns DBNull; use the New...Row method and
        ''' set columns one by one for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal ParcelID As String, ByVal qMasterID As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal AccruedInterest As Double, ByVal LCD As Date, ByVal NCD As Date, ByVal UTFlag As Short, ByVal PurchaseYTM As Double, ByVal PriceCurr As Double, ByVal TTLUnit As Double, ByVal NewMarketValueSC As Decimal, ByVal TotalFreezeUnit As Decimal, ByVal qInvType As String) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast to the typed
            ' row cannot fail; the row stays detached until Rows.Add below.
            Dim rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            ' Element i goes to column i, so qMasterFlag at index 0 fills the first column and
            ' qInvType at index 28 fills the last; the array must match the column order exactly,
            ' because ItemArray does not match values to columns by name.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
            ' Each value is converted to its column's type as it is stored, and a String longer
            ' than that column's MaxLength is rejected here, for example a two-character Status
            ' against its limit of 1.
            rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged, which the overrides below forward as the
            ' typed events; a row already attached to a table cannot be added again.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            ' The returned row is attached and in the Added state, so later edits to it keep it
            ' Added until AcceptChanges runs.
            Return rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema and no rows, and gets its new instance from
        ''' CreateInstance, so the result is this typed class. The copy's columns are not the ones
        ''' its constructor built. InitVars therefore re-points the cached column fields at the
        ''' columns that now belong to the clone, so typed accessors on the copy read its own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable)
            ' Must run before anything uses the clone's typed column properties or the typed row
            ' accessors that rely on them.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty table of the same kind, for
        ''' example during Clone. Copies therefore keep this typed class instead of becoming a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection and caches it in its
        ''' field; it creates nothing. The names must match those used in InitClass exactly, because
        ''' looking up an absent name returns Nothing and leaves that field unset.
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
        ''' Builds the schema of a fresh table. Each column gets its name and .NET type, is mapped
        ''' as an XML element, and is added in the order the Add method's array depends on. No
        ''' column is given a default value, a key or AllowDBNull False, so any column of a row may
        ''' hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The Nothing argument means the column has no computed expression, and Element
            ' mapping writes the value as a child element when the table is serialized to XML.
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
            ' AccruedInterest, PurchaseYTM, PriceCurr and TTLUnit are Double while the other
            ' amounts are Decimal. Moving values between these columns needs an explicit
            ' conversion, and the Double columns carry binary rounding (0.1 is not stored
            ' exactly).
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            ' UTFlag is a Short, and the Add method takes a Short to match, so any value outside
            ' the Short range fails before it reaches the row.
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
            ' MaxLength applies only to String columns and is checked whenever a value is set; a
            ' 51-character ParcelID is rejected, while one of exactly 50 characters is accepted.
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
        ''' Returns a detached typed row in which every column is DBNull until set, because
        ''' InitClass gives no column a default. The caller fills it and then calls Rows.Add. This
        ''' is the path to use when some columns must stay DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row the table creates is the typed row class; the
        ''' casts in NewRow, the Add method and the event overrides depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable so the row arrays it creates hold that
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers hear of the change before
        ''' the typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden ...Event field is the event's delegate; Nothing means no handler is
            ' attached, so no event arguments are built and the typed event is skipped.
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangedEvent) Is Nothing) Then
                ' e.Row is always the typed row class here because every row comes from
                ' NewRowFromBuilder; e.Action carries the kind of change, such as Add or Change.
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied; an exception thrown by a typed handler propagates to
        ''' the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked deleted; a handler that reads the row's current values
        ''' gets a DeletedRowInaccessibleException unless it asks for the Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, while the row's values can still be read normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no delete is
        ''' left for a data adapter to send; call Delete on the row for that. The row must belong to
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. The type is
        ''' a sequence of XML Schema content followed by diffgram content, plus fixed attributes
        ''' naming the DataSet namespace and this table class. As a side effect it adds the
        ''' DataSet's schema to xs, unless a schema already there under the same target namespace
        ''' writes out to identical bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A separate DataSet instance supplies the namespace value and the serializable
            ' schema; it is never filled with data.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
            ' unbounded, while the diffgram part below keeps the default maximum and must appear
            ' exactly once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content only when a schema for it is known and
            ' skips it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values tie the schema type to this DataSet's namespace and this table's class
            ' name, so readers of the XML can tell which typed table it describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison is needed only when xs already holds schemas for this target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once into s1. Each existing schema is
                    ' rewritten into s2, which SetLength(0) empties first so bytes from an
                    ' earlier, longer schema cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are treated as different without reading
                        ' them. For example, 2,000 bytes against 2,000 bytes goes on to the byte
                        ' loop, while 2,000 against 1,998 moves straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound after writing, since writing left them at
                            ' their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, so both advance together;
                            ' the loop ends at the first comparison that differs or when s1 has no
                            ' more bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the method returns
                            ' without adding the schema a second time.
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
            ' Reached when xs had no schema for this namespace or none of its schemas compared
            ' equal, so the DataSet schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
        
        ''' <summary>
        ''' Sets the table name, then wraps InitClass in BeginInit and EndInit so column creation is
        ''' handled as one initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstHstGetCashHoldingSelect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and storage settings from an existing table without creating columns.
        ''' CaseSensitive, Locale and Namespace are taken only where the source table differs from
        ''' its DataSet, so otherwise the new table keeps following its own DataSet's values. The
        ''' source table must belong to a DataSet, because its DataSet's settings are read for the
        ''' comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two CultureInfo objects for the same culture
            ' count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization: the base constructor restores the columns and rows from
        ''' info, so only InitVars runs to bind the fields; calling InitClass here would try to add
        ''' columns that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column field, which is Nothing until InitClass or InitVars has set
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueDate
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging event, for handlers that want the typed row
        ''' instead of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanged event, raised after the change has been
        ''' applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
