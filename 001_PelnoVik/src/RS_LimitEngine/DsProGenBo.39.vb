' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, each with a fixed
' set of named, typed columns. In the first table, InitClass fixes 29 columns in order with string
' length limits, and the add method fills a row by position in that same order. NewRowFromBuilder
' makes every row the typed row class, so the row-event overrides can cast rows and re-raise them
' as typed events. GetTypedTableSchema describes the table for XML serialization and adds the
' dataset schema to the caller's schema set unless a byte-identical one is already there. Column
' fields are bound in two ways: the public constructor runs InitClass to create the columns, while
' Clone and deserialization start from columns that already exist and call InitVars to find them
' by name. The second table shows its column fields, constructors, column accessors and three row
' events, all of which read the same fields and so need them bound first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Public Partial Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            
            ''' <summary>
            ''' The Date and numeric parameters are value types, so this overload cannot leave those
            ''' columns DBNull. A row that needs nulls must come from
            ''' NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow and be added with
            ''' Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow( _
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
                        ByVal qInvType As String) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                ' NewRow goes through NewRowFromBuilder, which always builds the typed row class,
                ' so this cast cannot fail. The row is still detached here and belongs to no row
                ' collection until Rows.Add below.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                ' The array is positional: element i goes to the column with ordinal i, so this
                ' order must match the order InitClass adds the columns. Both lists have the same
                ' 29 names in the same sequence. Swapping two parameters of the same type, such as
                ' CostSC and CostFC, would silently store each value in the other column. A value
                ' that cannot convert to its column type makes the ItemArray assignment throw.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
                ' The ItemArray assignment also checks MaxLength, so a string over a column's
                ' limit (for example a Status of two characters) raises an exception here, before
                ' the row is added.
                rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and then RowChanged with DataRowAction.Add.
                ' Both pass through the overrides below, so typed handlers see the new row before
                ' this method returns it.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            End Function
            
            ''' <summary>
            ''' Gives a copy of the table's schema with no rows. The copy is a usable typed table
            ''' only after its column fields are bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone creates the new instance through CreateInstance and copies the
                ' columns into it, but it leaves the private column fields of the copy unset.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable)
                ' InitVars points the clone's column fields at the columns that were just copied.
                ' Without this step, every typed column accessor on the clone would return
                ' Nothing, and any typed row access that uses them would fail.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' DataTable calls this whenever it needs a fresh empty instance, as Clone does.
                ' Returning the typed class here is what keeps the cast in Clone valid.
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the private column fields to columns that already exist in the collection, for
            ''' paths that do not run InitClass. It must run after the columns are present and
            ''' before any typed accessor or row property is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of the column collection returns Nothing when no column has
                ' that name. A renamed or missing column therefore leaves its field Nothing here,
                ' with no exception, and the failure appears only later, when that field is used.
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
            ''' Columns are added in this order, which fixes each column's ordinal and so the
            ''' positional order that ItemArray uses in
            ''' AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression (the Nothing argument) and
                ' MappingType.Element, so it holds stored values, not computed ones, and is
                ' written as a child element when the table is serialized to XML.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnTTLUnit = New System.Data.DataColumn("TTLUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTLUnit)
                Me.columnNewMarketValueSC = New System.Data.DataColumn("NewMarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValueSC)
                Me.columnTotalFreezeUnit = New System.Data.DataColumn("TotalFreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalFreezeUnit)
                Me.columnqInvType = New System.Data.DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' MaxLength limits only these string columns; the date and numeric columns have
                ' none. A longer value is rejected when it is assigned. For example, a
                ' 16-character qFundCode fails against the limit of 15, while 15 characters are
                ' accepted.
                Me.columnParcelID.MaxLength = 50
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.MaxLength = 50
                ' Status holds at most one character: "A" is accepted, but "AB" raises an
                ' exception on assignment.
                Me.columnStatus.MaxLength = 1
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' Gives the caller an empty typed row to fill before it goes into the table. This is
            ''' the route for rows that must keep some columns DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                ' No column sets a DefaultValue, so every field of the returned row starts as
                ' DBNull. The row stays detached, and events fire only once the caller passes it
                ' to Rows.Add.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, which makes every row of the table the typed row class. The casts
            ''' in NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow and in the event
            ''' handlers depend on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The builder comes from the DataTable internals and is handed straight to the
                ' typed row's constructor. Code outside the table does not create rows this way.
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class as the table's row type, so row arrays that the base
            ''' class builds, such as the results of Select, hold this type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped DataTable RowChanged event
                ' run before the typed event. The null test skips building event arguments when
                ' the typed event has no subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row holds because NewRowFromBuilder is the only way rows of
                    ' this table are created.
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed. If a handler of either the
                ' base or the typed event throws, the pending change is not applied and the
                ' exception reaches the caller that made it, such as Rows.Add.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row's state has become Deleted. Reading its current
                ' values then throws, so handlers must read the row's Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read normally, which makes it
                ' the place to inspect a row that is about to go.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes a typed row from this table's collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow)
                ' Rows.Remove deletes the row and accepts the change at once. The row leaves the
                ' collection completely and is not kept as a Deleted row, so a later batch update
                ' has no delete to send for it.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Registered through XmlSchemaProviderAttribute, so XML serialization calls it for the
            ''' table's schema. It returns a complex type describing the table and, as a side
            ''' effect, makes sure the whole dataset schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence of two wildcard elements followed by two fixed
                ' attributes; it describes a container for the data rather than listing the
                ' columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema. No data from any existing dataset is involved.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero to an unbounded number of elements in the XML
                ' Schema namespace, which is where an inline schema appears. Lax processing
                ' validates them only when a matching schema is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element in the diffgram namespace, the
                ' format that carries the row data with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes record the dataset namespace and the table's type name, so a
                ' reader of the schema can map the content back to this table class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema covers the whole dataset, not just this table. Everything below
                ' decides whether it still has to be added to xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for the same target
                ' namespace; otherwise the code goes straight to adding it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written to s1 once. Each existing schema for the
                        ' namespace is then written to s2 in turn, and the two are compared as raw
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write clears bytes left from the previous
                            ' schema. Otherwise a shorter schema would be compared with stale
                            ' trailing data and a wrong length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rules out most mismatches cheaply. Only
                            ' streams of equal length are rewound and compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The loop stops either
                                ' when s1 is exhausted or at the first pair that differs; for two
                                ' identical 1200-byte schemas it makes 1200 passes and ends with
                                ' s1.Position equal to 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in xs, so the method returns
                                    ' without adding it, which avoids registering the same
                                    ' namespace schema twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit from the Try,
                        ' including the early return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schemas for the namespace or none matched byte for byte,
                ' so the dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Partial Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' These private fields hold the table's DataColumn objects and are what the typed
            ''' column properties return. They stay Nothing until the constructors' InitClass or
            ''' InitVars calls assign them.
            ''' </summary>
            Private columnqMasterFlag As System.Data.DataColumn
            
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnMarketValueDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnDevCostFC As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnBookValue As System.Data.DataColumn
            
            Private columnBookValue1Int As System.Data.DataColumn
            
            Private columnMarketValueSC As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
            Private columnRefMarketValueFC As System.Data.DataColumn
            
            Private columnLastMarketValue As System.Data.DataColumn
            
            Private columnExchgRate As System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnDRGainsStock As System.Data.DataColumn
            
            Private columnCRGainsStock As System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnDRGainsExchg As System.Data.DataColumn
            
            Private columnCRGainsExchg As System.Data.DataColumn
            
            Private columnValGains As System.Data.DataColumn
            
            Private columnCheckValReturn As System.Data.DataColumn
            
            Private columnRatio As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnValueYTM As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnDRAccruedInt As System.Data.DataColumn
            
            Private columnCRAccruedInt As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnDRAmortAccre As System.Data.DataColumn
            
            Private columnCRAmortAccre As System.Data.DataColumn
            
            Private columnDiminution As System.Data.DataColumn
            
            Private columnDRDiminution As System.Data.DataColumn
            
            Private columnCRDiminution As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            Private columnBndCalc_c As System.Data.DataColumn
            
            Private columnExFaceValue As System.Data.DataColumn
            
            Private columnExPreAcq As System.Data.DataColumn
            
            Private columnExPreAcqSC As System.Data.DataColumn
            
            Private columnPreAcqSC As System.Data.DataColumn
            
            Private columnTestValue As System.Data.DataColumn
            
            Private columnvaHedgeTagKey As System.Data.DataColumn
            
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnfRefPrice As System.Data.DataColumn
            
            Private columniDelta As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnExpr1 As System.Data.DataColumn
            
            Private columnqEqtLink As System.Data.DataColumn
            
            Private columnqBndLink As System.Data.DataColumn
            
            Private columnqCshLink As System.Data.DataColumn
            
            Private columnqDerLink As System.Data.DataColumn
            
            Private columnISINCode As System.Data.DataColumn
            
            Private columnqAssetClass As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnDescription As System.Data.DataColumn
            
            Private columnExpr2 As System.Data.DataColumn
            
            Private columnIssuedSize As System.Data.DataColumn
            
            Private columnqIssuerCode As System.Data.DataColumn
            
            Private columnqKLSESector As System.Data.DataColumn
            
            Private columnExpr3 As System.Data.DataColumn
            
            Private columnqAssetAccType As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnqCountryID As System.Data.DataColumn
            
            Private columnInactive As System.Data.DataColumn
            
            Private columnStockCycle As System.Data.DataColumn
            
            Private columnLowCostMV As System.Data.DataColumn
            
            Private columnListedFlag As System.Data.DataColumn
            
            Private columnIslamicFlag As System.Data.DataColumn
            
            Private columnExpr4 As System.Data.DataColumn
            
            Private columnExpr5 As System.Data.DataColumn
            
            Private columnExpr6 As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnqCshType As System.Data.DataColumn
            
            Private columnForeignBnk As System.Data.DataColumn
            
            Private columnBasis As System.Data.DataColumn
            
            Private columnCshMstAccruedValuation As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its full column set, ready for rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the table is already
                ' named when InitClass runs.
                Me.TableName = "pvLorvoVexPositionMstHstGetCashHoldingSelect"
                ' BeginInit and EndInit bracket InitClass, so the column setup is handled as a
                ' single initialization and completes only at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table that copies only table-level settings from an existing table. No
            ''' columns or rows are copied, and the column fields are not bound here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read directly, so the source table must belong to a DataSet, or
                ' this line throws a NullReferenceException. CaseSensitive is copied only when it
                ' differs from the dataset's value, which leaves the new table inheriting the
                ' setting otherwise.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so a source table in "en-GB" under
                ' a dataset in "en-US" has its locale copied, while matching names leave the
                ' locale inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when the source table
                ' overrides the dataset's value.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' dataset-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from serialized data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. Only
                ' InitVars follows, to bind the fields; running InitClass here would try to add
                ' columns with names that already exist, and adding a duplicate column name
                ' throws.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its field as it stands. It returns Nothing if neither
            ''' InitClass nor InitVars has assigned the field, and callers that look up rows through
            ''' it would then fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' The Changing, Deleting and Deleted events are declared with one shared handler
            ''' delegate type, so a single handler method can subscribe to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting is the event for work that must still read a row's current values; the next
            ''' event comes after they are no longer available.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' By the time Deleted is raised, handlers can read only the row's Original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
