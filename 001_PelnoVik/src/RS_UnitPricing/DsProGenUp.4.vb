' Defines two strongly typed DataTable classes nested in the DsProGenUp DataSet. The first has 21
' columns of text, date, decimal, double and integer values; the second has six columns. Each
' table keeps its DataColumn objects in private fields. InitClass creates those columns and adds
' them in a fixed order, and InitVars looks them up again by name after a clone or after
' deserialization. The typed add, new and remove methods all go through the base Rows collection,
' and each row-change override calls the base handler before raising a typed event.
' GetTypedTableSchema builds an XML schema type for the table and adds the DataSet's schema to the
' given set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            
            ''' <summary>
            ''' Cached column references let typed code reach columns without a name lookup on every
            ''' access. InitClass fills them when the table is built, and InitVars fills them again
            ''' after Clone or deserialization. The order of these 21 fields matches the positional
            ''' order used by the value array in the add method below.
            ''' </summary>
            Private columnCheckType As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            ''' <summary>
            ''' UnitFaceValue and the money columns below it are Decimal, while PriceCurr and
            ''' ExchgRate are Double, so any arithmetic that mixes the two needs an explicit
            ''' conversion under Option Strict rules elsewhere.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDiminution As DataColumn
            
            ''' <summary>
            ''' CloseCycle is the only Int32 column and the last one, so it is the final slot in the
            ''' value array that the add method builds.
            ''' </summary>
            Private columnCloseCycle As DataColumn
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handler has run, so handlers get the typed
            ''' row while it is still present and can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleting As pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handler, once the row has been marked
            ''' deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleted As pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built. DataRowCollection.Add throws if the row belongs
            ''' to another table or is already in this one, so the row should come from
            ''' NewpvLorvoVexPositionMstHstSelectIncompleteValListRow on this same table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectIncompleteValListRow(ByVal row As pvLorvoVexPositionMstHstSelectIncompleteValListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Parameters are taken by position, not by name, so their order must stay the same as
            ''' the column order in InitClass. If a column is inserted there without changing this
            ''' list, every later value lands one column off, or the type conversion fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectIncompleteValListRow( _
                        ByVal CheckType As String,  _
                        ByVal qMasterID As String,  _
                        ByVal HistoryDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal PriceCurr As Double,  _
                        ByVal ExchgRate As Double,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal Diminution As Decimal,  _
                        ByVal CloseCycle As Integer) As pvLorvoVexPositionMstHstSelectIncompleteValListRow
                ' NewRow goes through NewRowFromBuilder, which builds the typed row class, so this
                ' cast always succeeds.
                Dim rowpvLorvoVexPositionMstHstSelectIncompleteValListRow As pvLorvoVexPositionMstHstSelectIncompleteValListRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectIncompleteValListRow)
                ' Values are boxed into an array in column order. For example, the eleventh
                ' element (ExchgRate) goes to the eleventh column added in InitClass.
                Dim columnValuesArray() As Object = New Object() {CheckType, qMasterID, HistoryDate, MarketValueDate, qFundCode, qStockCode, StockName, StockCurrency, UnitFaceValue, PriceCurr, ExchgRate, CostSC, CostFC, MarketValueSC, MarketValueFC, UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest, AmortAccreation, Diminution, CloseCycle}
                ' The values are written while the row is still detached, before Rows.Add. Once
                ' the row has been added, the ReadOnly flags set in InitClass block any further
                ' edits to these columns.
                rowpvLorvoVexPositionMstHstSelectIncompleteValListRow.ItemArray = columnValuesArray
                ' The row joins the table here, and OnRowChanging and OnRowChanged fire with the
                ' Add action.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectIncompleteValListRow)
                Return rowpvLorvoVexPositionMstHstSelectIncompleteValListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance and copies the
                ' schema, but the column fields of the copy start empty. InitVars binds them to
                ' the copied columns, and without it the copy's column properties would return
                ' Nothing.
                Dim cln As pvLorvoVexPositionMstHstSelectIncompleteValListDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectIncompleteValListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns a blank instance of this exact type, so that the base Clone and Copy
                ' produce the typed table and not a plain DataTable.
                Return New pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is found by column name. If the schema has no column with that name,
                ' Columns returns Nothing and the field stays Nothing. Renaming a column in
                ' InitClass therefore also needs the same change here.
                Me.columnCheckType = MyBase.Columns("CheckType")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the positional order that the add
                ' method relies on. Each column is created with no expression and mapped as an XML
                ' element.
                Me.columnCheckType = New DataColumn("CheckType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckType)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDiminution = New DataColumn("Diminution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' Every column is made read-only. String columns also get a MaxLength, and setting
                ' a longer value throws an ArgumentException; for example, a four-character
                ' StockCurrency breaks the limit of 3.
                Me.columnCheckType.ReadOnly = true
                Me.columnCheckType.MaxLength = 25
                Me.columnqMasterID.ReadOnly = true
                Me.columnqMasterID.MaxLength = 100
                Me.columnHistoryDate.ReadOnly = true
                Me.columnMarketValueDate.ReadOnly = true
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnStockCurrency.ReadOnly = true
                Me.columnStockCurrency.MaxLength = 3
                Me.columnUnitFaceValue.ReadOnly = true
                Me.columnPriceCurr.ReadOnly = true
                Me.columnExchgRate.ReadOnly = true
                Me.columnCostSC.ReadOnly = true
                Me.columnCostFC.ReadOnly = true
                Me.columnMarketValueSC.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnUnrealisedGainsStock.ReadOnly = true
                Me.columnUnrealisedGainsExchg.ReadOnly = true
                Me.columnAccruedInterest.ReadOnly = true
                Me.columnAmortAccreation.ReadOnly = true
                Me.columnDiminution.ReadOnly = true
                Me.columnCloseCycle.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectIncompleteValListRow() As pvLorvoVexPositionMstHstSelectIncompleteValListRow
                ' Same path as the add method: NewRow returns a detached typed row that the caller
                ' fills and then passes to the single-row add overload.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every new row, which is why the casts in this
                ' class from NewRow and e.Row hold.
                Return New pvLorvoVexPositionMstHstSelectIncompleteValListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type it creates, for use in array and collection
                ' handling.
                Return GetType(pvLorvoVexPositionMstHstSelectIncompleteValListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised with the row cast to
                ' the typed class and the same action value.
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowChanged(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, raised before the change is committed.
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowChanging(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Base handler first, then the typed Deleted event.
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleted(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handler first, then the typed Deleting event.
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectIncompleteValListRowDeleting(Me, New pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectIncompleteValListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectIncompleteValListRow(ByVal row As pvLorvoVexPositionMstHstSelectIncompleteValListRow)
                ' Rows.Remove takes the row out of the table at once, not just marking it Deleted,
                ' so no pending deletion is left for an adapter to send back to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type made of a sequence of two wildcard elements and two fixed
                ' attributes that name the DataSet namespace and this table's type name. It then
                ' makes sure the DataSet's own schema is in the set.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As DsProGenUp = New DsProGenUp
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard may occur zero to Decimal.MaxValue times; Decimal.MaxValue is
                ' how the schema object model marks an unbounded count.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard has a minimum of one and is left at the default maximum.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed namespace attribute comes from a fresh DsProGenUp instance, so it
                ' always matches the DataSet's own Namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectIncompleteValListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the serializable schema of the whole DataSet, which is the schema that gets
                ' added to the set unless an identical one is found.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is only needed when the set already holds schemas for the same
                ' target namespace. Otherwise the code goes straight to the add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate schema
                        ' is then compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is cheap and skips the byte loop for any
                            ' candidate whose size is different.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time and stops at the first
                                ' mismatch or at the end of s1. For example, if the streams differ
                                ' at byte 40, s1.Position ends at 40 and not at s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in the set. The type is returned
                                ' without adding a second copy.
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
                ' Reached when no existing schema matched byte for byte, or when the set had none
                ' for this namespace. The DataSet schema is added so the returned type can be
                ' resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAUPricingTrnGetMCRNAVDataTable
            Inherits TypedTableBase(Of pBoAAAUPricingTrnGetMCRNAVRow)
            
            ''' <summary>
            ''' Column references for the six-column table, exposed through the read-only column
            ''' properties below.
            ''' </summary>
            Private columnNAV As DataColumn
            
            Private columnNAVCrCn As DataColumn
            
            Private columnCrAdj As DataColumn
            
            Private columnCnAdj As DataColumn
            
            Private columnReInvAdj As DataColumn
            
            Private columnIOPCRCNFXAdj As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built. InitClass runs between
                ' BeginInit and EndInit, so the table finishes its initialisation only after all
                ' its columns are in place.
                MyBase.New
                Me.TableName = "pBoAAAUPricingTrnGetMCRNAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table, but only where they differ from that
                ' table's DataSet, so that values matching the DataSet keep being inherited from
                ' it. Columns are not copied here. If table.DataSet is Nothing, the first
                ' comparison throws a NullReferenceException, so the source table must belong to a
                ' DataSet.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data, and InitVars
                ' then points the cached fields at them. Without InitVars, every column property
                ' would return Nothing after deserialization.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    ' Returns the cached field, which is Nothing until InitClass or InitVars has
                    ' bound it.
                    Return Me.columnNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVCrCnColumn() As DataColumn
                Get
                    Return Me.columnNAVCrCn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CrAdjColumn() As DataColumn
                Get
                    Return Me.columnCrAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CnAdjColumn() As DataColumn
                Get
                    Return Me.columnCnAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ReInvAdjColumn() As DataColumn
                Get
                    Return Me.columnReInvAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IOPCRCNFXAdjColumn() As DataColumn
                Get
                    Return Me.columnIOPCRCNFXAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count, and it includes rows marked Deleted that have not yet
                    ' been accepted. It is hidden from property browsers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetMCRNAVRow
                Get
                    ' Indexes the base Rows collection and casts the result to the typed row. An
                    ' index outside 0 to Count minus 1 throws from the Rows indexer.
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnGetMCRNAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared for handlers that want the typed row before a change to it is committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetMCRNAVRowChanging As pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
