' Defines typed ADO.NET tables for a DataSet: one holds 29 position columns per row, and the
' second declares the v_LorvoVexPositionMstHst table with its column fields, constructors, column
' accessors and row events. Each table builds its columns once in InitClass, in an order that
' fixes the positions used by ItemArray. InitVars later re-reads those columns by name after
' cloning or deserialization, so the cached column fields match the columns the table really
' holds. The Add, New and Remove helpers and the typed events wrap the base DataTable row
' collection and its change notifications. GetTypedTableSchema builds the XML schema type for a
' table and registers the DataSet schema in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        
        ''' <summary>
        ''' Adds a row created by this table's typed NewRow method. The base collection throws if
        ''' the row is already in a table or belongs to another table, and constraint checks run at
        ''' this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. Each parameter maps by position onto the
        ''' column order built in InitClass, so the 29 parameters must stay in that order. Because
        ''' most parameters are value types, this overload cannot store DBNull in the date or
        ''' numeric columns; callers who need nulls should build the row with NewRow and set fields
        ''' themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            Dim pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowWithNewRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            ' The array order must match the column order exactly, because ItemArray assigns
            ' values positionally: element 0 goes to qMasterFlag, element 13 goes to Status, and
            ' element 28 goes to qInvType.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, TTLUnit, NewMarketValueSC, TotalFreezeUnit, qInvType}
            ' Each value is converted to its column type and checked against MaxLength as it is
            ' assigned. For example, a two-character Status fails here because that column allows
            ' one character.
            pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowWithNewRow.ItemArray = columnValuesArray
            ' Attaching the row raises RowChanging and RowChanged with the Add action, which the
            ' overrides below forward as the typed events.
            Me.Rows.Add(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowWithNewRow)
            ' The returned row is already part of Rows, so callers must not add it again.
            Return pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowWithNewRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then points that copy's column fields at the columns actually held in its
        ''' Columns collection; without this, typed accessors on the copy could refer to columns it
        ''' does not contain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class create copies of this typed class instead of a plain DataTable,
            ' which the CType in Clone depends on.
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection. The string indexer
        ''' returns Nothing for an unknown name, so a renamed column in InitClass leaves the
        ''' matching field as Nothing without raising an error. It is used wherever columns already
        ''' exist but the fields are unset, such as after Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        ''' Builds the schema once for a new table. The order of the Add calls defines ItemArray
        ''' positions for the Add overload above. Element mapping makes each value serialize as a
        ''' child element. No default values or expressions are set, so new rows start with DBNull
        ''' in every column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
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
            ' Length limits apply only to the string columns. Columns left unset keep the default
            ' MaxLength of -1, meaning no limit. An oversized string is rejected when it is
            ' assigned to the row, not when the row is added.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.MaxLength = 100
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.MaxLength = 50
            Me.columnStatus.MaxLength = 1
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns hold DBNull. It must be passed to the Add overload
        ''' that takes a row before it belongs to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, which is why every row in the table is the typed row
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it allocates row arrays, so arrays
        ''' returned from this table hold the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, so untyped RowChanged handlers fire before the typed
        ''' event. The cast is safe because every row comes from NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, with the same action value that the base event
        ''' received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row is still reachable here but is in the Deleted state, so
        ''' reading current values from it throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. A
        ''' later update through a data adapter therefore sees no deletion for that row; use the
        ''' row's Delete method when the deletion must be written back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Produces the XML schema type for this table. The type is a sequence of an optional
        ''' inline XML Schema section followed by one required DiffGram element, plus fixed
        ''' attributes that name the DataSet namespace and the table type. As a side effect, it
        ''' makes sure the whole DataSet schema is present in the caller's schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its namespace and serializable schema; no
            ' data passes through it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Any number of elements from the XML Schema namespace may appear, from zero up to
            ' Decimal.MaxValue, which stands for unbounded. Lax processing validates them only
            ' when a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Exactly one DiffGram element is required, because that element carries the row data
            ' with its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means that serialized data must state this exact DataSet namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is compared with schemas already in the set under the same
            ' target namespace, so that the same schema is not registered twice.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two in-memory buffers are used: s1 holds this DataSet's schema, written once,
                ' and s2 is reused for each candidate schema already in the set.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so leftovers
                        ' from a longer earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte comparison runs only when both serializations have the same
                        ' length. Schemas of different length are treated as different without
                        ' reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while the bytes agree,
                            ' stopping at the first difference or at the end of s1. The empty body
                            ' is intentional, because all the work happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the existing schema
                            ' is kept and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every path, including the early
                    ' Return inside the loop and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when the namespace is absent from the set or no candidate
            ' matched. In the second case, a schema with the same target namespace but different
            ' content is added next to the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class v_LorvoVexPositionMstHstDataTable
        Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
        
        ''' <summary>
        ''' Each field caches one column object so the typed accessors can avoid lookups by name.
        ''' The fields are assigned by this table's column setup or by InitVars, and they are
        ''' Nothing until then.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnDRGainsStock As DataColumn
        
        Private columnCRGainsStock As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnDRGainsExchg As DataColumn
        
        Private columnCRGainsExchg As DataColumn
        
        Private columnValGains As DataColumn
        
        Private columnCheckValReturn As DataColumn
        
        Private columnRatio As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnValueYTM As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnDRAccruedInt As DataColumn
        
        Private columnCRAccruedInt As DataColumn
        
        Private columnAmortAccreation As DataColumn
        
        Private columnDRAmortAccre As DataColumn
        
        Private columnCRAmortAccre As DataColumn
        
        Private columnDiminution As DataColumn
        
        Private columnDRDiminution As DataColumn
        
        Private columnCRDiminution As DataColumn
        
        Private columnqIntSector As DataColumn
        
        Private columnqRank As DataColumn
        
        Private columnBoard As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnKLSESectorName As DataColumn
        
        Private columnPlaceFlag As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        Private columnSpecialValuation As DataColumn
        
        Private columnUTFlag As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnqManagerCode As DataColumn
        
        Private columnIssuedSize As DataColumn
        
        Private columnCshTypeDesc As DataColumn
        
        Private columnInactive As DataColumn
        
        Private columnqCountryID As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnRefMarketValueFC As DataColumn
        
        Private columnFG1 As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnCPName As DataColumn
        
        Private columnValuationMethod As DataColumn
        
        Private columnqMasterFlag As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        Private columnvaHedgeTagKey As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnTestValue As DataColumn
        
        Private columnqIssuerCode As DataColumn
        
        Private columnqIssuerGrpCode As DataColumn
        
        Private columnISINCode As DataColumn
        
        Private columnUnGnL As DataColumn
        
        Private columnAmortYTM As DataColumn
        
        Private columnAccIntFx As DataColumn
        
        Private columnDrAccIntFx As DataColumn
        
        Private columnCrAccIntFx As DataColumn
        
        Private columnAmortAccreFX As DataColumn
        
        Private columnDrAmortAccreFX As DataColumn
        
        Private columnCrAmortAccreFX As DataColumn
        
        Private columnWTHTax As DataColumn
        
        Private columnDrWTHTax As DataColumn
        
        Private columnCrWTHTax As DataColumn
        
        Private columnAmortAccreationSC As DataColumn
        
        Private columnAccruedInterestSC As DataColumn
        
        ''' <summary>
        ''' Creates an empty table with its column set. BeginInit and EndInit bracket InitClass so
        ''' that initialization completes as a single step. The TableName set here is the name used
        ''' to match the table in XML and in table mappings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "v_LorvoVexPositionMstHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. The table must belong to a DataSet,
        ''' because its CaseSensitive, Locale and Namespace are compared with the DataSet's values;
        ''' a table with no DataSet makes these comparisons fail with a null reference. Only
        ''' settings that differ from the DataSet are copied, so the rest continue to follow the
        ''' containing DataSet. Locales are compared by culture name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Setting CaseSensitive only on a mismatch leaves the table inheriting the DataSet's
            ' setting when the two agree.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not compared
            ' with any DataSet-level value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base class restores the columns and rows from the
        ''' serialized data, and InitVars then binds the column fields to those restored columns by
        ''' name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Read-only accessors for the column objects, for use with row indexers, expressions or
        ''' bindings without hard-coded column names. Each accessor returns Nothing if the field was
        ''' never bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the four base row events, carrying the typed row and the change
        ''' action. Changing and Deleting fire before a change is applied, and Changed and Deleted
        ''' fire after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowChanging As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowChanged As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
