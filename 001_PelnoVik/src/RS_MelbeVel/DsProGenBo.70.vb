' Defines typed ADO.NET table classes nested in the DsProGenBo DataSet. One table holds
' bond-holding position rows with twenty-nine typed columns; the other is a position history
' table, shown here through its constructors and two column accessors. Rows enter through the Add
' overloads, which obtain a typed row from NewRow (built by NewRowFromBuilder) and append it, and
' each row change is re-raised as a typed event after the base DataTable handler runs. InitClass
' creates the column objects and caches them in fields, and InitVars re-reads those fields by
' column name after cloning or deserialization, so cached fields and column names must stay in
' step. GetTypedTableSchema supplies the XML schema used when a table is serialized on its own,
' adding the DataSet schema to the caller's set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a row has been deleted, carrying the typed row and the
        ''' action; it fires only when at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller already built, usually from NewpvLorvoVex...Row; Rows.Add
        ''' throws if the row already belongs to a table, so a row cannot be added twice or moved
        ''' here from another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, returning the attached row so the caller
        ''' can keep working with it.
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
            Dim rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            ' ItemArray assigns by position, so this array must list values in exactly the order
            ' InitClass adds the columns: qMasterFlag lands in column 0 and qInvType in column 28.
            ' Reordering either side silently shifts values into the wrong columns, or throws when
            ' a value cannot be converted to the target column type.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
            ' Set while the row is still detached, so the column MaxLength checks and type
            ' conversions run before the row is in the table; a failure leaves the table
            ' unchanged.
            rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action, which the overrides
            ' below turn into the typed events.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Return rowpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but no rows, and it creates the copy through
            ' CreateInstance, so the cast to this class succeeds; the copy's cached column fields
            ' start empty, and InitVars binds them to the copied columns.
            Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here makes base operations such as Clone and Copy produce
            ' this table type rather than a plain DataTable.
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets each column's ordinal, and the Add overload depends on it.
            ' MappingType.Element writes each value as a child element in XML, and no column gets
            ' a default expression or value.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnTTLUnit = New DataColumn("TTLUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTLUnit)
            Me.columnNewMarketValueSC = New DataColumn("NewMarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewMarketValueSC)
            Me.columnTotalFreezeUnit = New DataColumn("TotalFreezeUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFreezeUnit)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            ' String limits enforced on assignment: a value longer than the limit throws
            ' ArgumentException. For example, Status accepts "A" but rejects "AB". Non-string
            ' columns get no limit.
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
            ' Returns a detached row that already has this table's schema; it is not part of Rows
            ' until passed to the Add overload.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow and row loading both go through this factory, so every row in the table is
            ' the typed class; the CType casts in the event overrides rely on that.
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table uses, keeping its row-type handling
            ' consistent with NewRowFromBuilder.
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so plain DataTable
            ' listeners run before the typed ones.
            MyBase.OnRowChanged(e)
            ' Checks the hidden backing field of the typed event so the event-args object is only
            ' built when someone is listening.
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed; an exception thrown by a handler propagates
            ' out of the operation that triggered the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base event first, then the typed Deleted event if it has
            ' subscribers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a deletion takes effect, with the typed row still readable by
            ' handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            ' Rows.Remove drops the row from the collection entirely rather than marking it
            ' Deleted, so no deletion is left for a later data adapter update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the complex type that describes this table when it is serialized on its own,
            ' and registers the whole DataSet schema in xs as a side effect.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, i.e.
            ' an optional inline schema ahead of the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the DataSet diffgram namespace,
            ' where the row data itself is carried.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and the table type name so a reader
            ' can map the XML back to this class.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' byte for byte with the DataSet schema to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate so leftover bytes from a previous,
                        ' longer schema do not take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first; schemas of different length cannot match
                        ' and are skipped without reading bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while bytes agree. The loop stops at
                            ' the end of s1 or just past the first differing byte, and equal
                            ' lengths ensure s2 never runs out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched; for example, two
                            ' 500-byte schemas that agree throughout leave Position at 500, equal
                            ' to Length, so the existing schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered under the namespace or none matched byte for
            ' byte, so the DataSet schema is added to the set.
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
        Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built, and BeginInit/EndInit bracket
            ' InitClass so the table finishes initializing as one step once all columns exist.
            MyBase.New
            Me.TableName = "v_LorvoVexPositionMstHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies table-level settings, not columns or rows, from an existing table. It reads
            ' table.DataSet, so the source table must belong to a DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value; otherwise the new table keeps its default and follows whatever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two instances for the same culture
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level counterpart.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' binds the cached fields to them by name; calling InitClass here would try to add the
            ' same columns again.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' Returns the cached column, which stays Nothing until InitClass or InitVars has
                ' bound it.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                ' Same cached-field pattern as HistoryDateColumn, for the qMasterID column.
                Return Me.columnqMasterID
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
