' Defines two typed DataTable classes nested in the DsProGenBo DataSet, each with a fixed set of
' typed columns holding dates, codes, amounts and flags. Column objects are created in InitClass
' and cached in private fields. InitVars re-reads those fields by name whenever a table is rebuilt
' by Clone or from serialized data, so the fields and the Columns collection must stay in step.
' Rows come from NewRow, which goes through NewRowFromBuilder so each is the typed row class, and
' the add helper fills them by position through ItemArray. Base row notifications are raised again
' as typed events, and GetTypedTableSchema supplies the XML schema for serializing a table alone.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            
            ''' <summary>
            ''' Raised after a row has been deleted from this table. OnRowDeleted fires it only when
            ''' at least one handler is attached, and it passes the row cast to the typed row class
            ''' together with the base event's action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that is already built, for example one from
            ''' NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow filled through its
            ''' properties. Rows.Add raises the changing and changed notifications, so typed
            ''' handlers see this row. A row that already belongs to a table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call and returns it so the caller can keep a
            ''' reference. Parameters map to columns by position, not by name, so their order must
            ''' match the column order in InitClass. For example, qMasterFlag becomes item 0,
            ''' HistoryDate item 1, Status item 13 and qInvType item 28, the last of 29 values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot fail
                ' for this table. The row stays detached until Rows.Add below.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                ' Each date and numeric parameter is a non-nullable value type, so this overload
                ' gives those columns a concrete value and cannot leave them DBNull.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
                ' ItemArray converts each value to the type of the column at the same position, so
                ' a value that does not fit that column's type throws here, before the row is
                ' added.
                rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow.ItemArray = columnValuesArray
                ' Rows.Add triggers OnRowChanging and OnRowChanged with action Add, so typed event
                ' handlers have already run when the row is returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema onto
                ' it. InitVars then re-reads the cached column fields by name from the copy's own
                ' Columns collection, so the clone's typed accessors use its columns rather than
                ' the columns of this table.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base DataTable calls this when it needs a fresh table of the same kind, for
                ' example during Clone, so the result is this typed class and not a plain
                ' DataTable.
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name against the current Columns collection. A name that is
                ' not present gives Nothing, and any typed accessor that uses that field would
                ' then fail. These names must match the names used in InitClass exactly.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order as the parameters of the add function, and
                ' the positional ItemArray fill depends on that order. Each column has no
                ' expression and MappingType.Element, so values are stored as given and written as
                ' child elements in XML.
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
                ' Length limits apply only to the string columns. A value longer than the limit is
                ' rejected by the column, for example more than 15 characters in qFundCode or more
                ' than one character in Status.
                Me.columnParcelID.MaxLength = 50
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.MaxLength = 50
                Me.columnStatus.MaxLength = 1
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
                ' Returns a detached typed row that has the table's schema. It is not part of Rows
                ' until it is passed to the add overload that takes a row.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row the base DataTable creates comes from here. That is why the casts to
                ' the typed row class succeed in NewRow callers and in the row event overrides
                ' below.
                Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row class this table uses, so row arrays it builds
                ' internally, such as the result of Select, are of the typed row class.
                Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base notification runs first, so untyped RowChanged handlers see the change
                ' before typed ones. The hidden Event field holds the event's delegate. It is
                ' Nothing when no handler is attached, and in that case no typed event argument is
                ' built.
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs while the change is still in progress, before it is committed. An exception
                ' thrown by a handler of the typed changing event propagates out of the call that
                ' made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs after the delete. For a row that was only added it is already detached,
                ' while other rows are left in the Deleted state, so reading current field values
                ' from e.Row in a handler can throw.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked deleted, so handlers can still read its current
                ' values at this point.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                ' Rows.Remove deletes the row and accepts the deletion at once. The deleting and
                ' deleted notifications still fire, but no pending delete is left for a later
                ' update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type used when this table is serialized on its own. The
                ' sequence holds any number of XML Schema elements followed by at least one
                ' diffgram element, and both are processed laxly.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created here only so its namespace and schema can be read.
                ' It holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tie the schema type to the DataSet namespace and to
                ' this table class name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before anything is added, each schema that xs already holds for this target
                ' namespace is written out and compared byte by byte with the DataSet schema.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema, written once. s2 is reused for each
                    ' candidate and truncated with SetLength(0) before every write, so bytes from
                    ' an earlier candidate never remain.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose length differs is skipped at once. For equal
                            ' lengths, both streams are rewound and read together until a pair of
                            ' bytes differs or the end of s1 is reached.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 ends the search: the method returns
                                ' without adding the DataSet schema again, and the existing entry
                                ' in xs is kept.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no candidate ended the search
                ' early. The DataSet schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Each field holds a column object, not a value. The constructors fill these fields
            ''' through InitClass or InitVars, and the Column properties return them as stored, with
            ''' no name lookup.
            ''' </summary>
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnMarketValueDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnStockName As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnBookValue As System.Data.DataColumn
            
            Private columnBookValue1Int As System.Data.DataColumn
            
            Private columnMarketValueSC As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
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
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            Private columnFundName As System.Data.DataColumn
            
            Private columnKLSESectorName As System.Data.DataColumn
            
            Private columnPlaceFlag As System.Data.DataColumn
            
            Private columnStockCurrency As System.Data.DataColumn
            
            Private columnqAssetClass As System.Data.DataColumn
            
            Private columnSpecialValuation As System.Data.DataColumn
            
            Private columnUTFlag As System.Data.DataColumn
            
            Private columnDescription As System.Data.DataColumn
            
            Private columnqManagerCode As System.Data.DataColumn
            
            Private columnIssuedSize As System.Data.DataColumn
            
            Private columnCshTypeDesc As System.Data.DataColumn
            
            Private columnInactive As System.Data.DataColumn
            
            Private columnqCountryID As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnRefMarketValueFC As System.Data.DataColumn
            
            Private columnFG1 As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnCPName As System.Data.DataColumn
            
            Private columnValuationMethod As System.Data.DataColumn
            
            Private columnqMasterFlag As System.Data.DataColumn
            
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnfRefPrice As System.Data.DataColumn
            
            Private columniDelta As System.Data.DataColumn
            
            Private columnvaHedgeTagKey As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnTestValue As System.Data.DataColumn
            
            Private columnqIssuerCode As System.Data.DataColumn
            
            Private columnqIssuerGrpCode As System.Data.DataColumn
            
            Private columnISINCode As System.Data.DataColumn
            
            Private columnUnGnL As System.Data.DataColumn
            
            Private columnAmortYTM As System.Data.DataColumn
            
            Private columnAccIntFx As System.Data.DataColumn
            
            Private columnDrAccIntFx As System.Data.DataColumn
            
            Private columnCrAccIntFx As System.Data.DataColumn
            
            Private columnAmortAccreFX As System.Data.DataColumn
            
            Private columnDrAmortAccreFX As System.Data.DataColumn
            
            Private columnCrAmortAccreFX As System.Data.DataColumn
            
            Private columnWTHTax As System.Data.DataColumn
            
            Private columnDrWTHTax As System.Data.DataColumn
            
            Private columnCrWTHTax As System.Data.DataColumn
            
            Private columnAmortAccreationSC As System.Data.DataColumn
            
            Private columnAccruedInterestSC As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set first. BeginInit and EndInit then wrap InitClass so the
                ' column setup is treated as a single initialisation of the table.
                MyBase.New
                Me.TableName = "v_LorvoVexPositionMstHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies table-level settings from an existing table, but no columns or rows, and
                ' it calls neither InitClass nor InitVars. The source table must belong to a
                ' DataSet, because table.DataSet is read in each comparison below.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are each copied only when the source table's
                ' value differs from its DataSet's value. When they agree, this table keeps its
                ' own default. Locales are compared through ToString, so two cultures count as
                ' equal when their names match.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data. InitVars then
                ' binds the cached column fields to the restored columns, because InitClass does
                ' not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached field directly. After the constructor that copies from
                    ' another table, and before anything else binds the fields, the field is still
                    ' Nothing.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    ' Returns the cached qMasterID column object as stored. Like the other
                    ' accessors, it follows whatever InitClass or InitVars last assigned to the
                    ' field.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Declared for the changing stage of a row edit or add, matching the base RowChanging
            ''' notification. The handler delegate carries the row in its typed form.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowChanging As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for the changed stage, matching the base RowChanged notification, which the
            ''' base class raises after a change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowChanged As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for the deleting stage, matching the base RowDeleting notification, which
            ''' comes while the row's values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for the deleted stage, matching the base RowDeleted notification. By that
            ''' point the row is detached or in the Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
