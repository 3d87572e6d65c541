' Holds two typed tables nested in a DataSet: one for holding rows with maturity and purchase
' dates, costs, market values, yields, accrued interest and a fund currency, and another for
' remarks, an accounting date, an amount and two GL values. The first table builds its columns and
' constraints in InitClass, while InitVars rebinds its typed column fields by name to columns that
' already exist, which Clone relies on. Row notifications from the base DataTable are passed on
' through typed events that carry the typed row, and only when a handler is attached.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet's schema to
' the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_GetBndMstStockViewDataTable
            Inherits TypedTableBase(Of sp_GetBndMstStockViewRow)
            
            ''' <summary>
            ''' Raised after a row is deleted; OnRowDeleted raises it only when at least one handler
            ''' is subscribed, and after the untyped RowDeleted event has already run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowDeleted As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally from Newsp_GetBndMstStockViewRow.
            ''' Rows.Add throws if the row belongs to another table or is already in this one, and
            ''' rejects a row whose non-nullable columns are still empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters map by position onto the column order that InitClass creates.
            ''' Reordering either the columns or the parameters shifts values into the wrong columns
            ''' or makes the type conversion fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBndMstStockViewRow(ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal FundName As String, ByVal UnitFaceValue As Decimal, ByVal MarketValueSC As Double, ByVal MarketValueFC As Decimal, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal AvgCost As Decimal, ByVal AvgCostSC As Decimal, ByVal Price As Double, ByVal UnGnL As Decimal, ByVal TTrade As Integer, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal PurchaseDate As Date, ByVal Tenor As Integer, ByVal PVBP As Double, ByVal FundCurrency As String) As sp_GetBndMstStockViewRow
                Dim rowsp_GetBndMstStockViewRow As sp_GetBndMstStockViewRow = CType(Me.NewRow,sp_GetBndMstStockViewRow)
                ' As an example, the sixth element, MarketValueFC, lands in the sixth column
                ' InitClass adds, which is also MarketValueFC. TTrade is the thirteenth element
                ' and matches the thirteenth column.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qFundCode, FundName, UnitFaceValue, MarketValueSC, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, Price, UnGnL, TTrade, PurchaseYTM, ValueYTM, AccruedInterest, PurchaseDate, Tenor, PVBP, FundCurrency}
                ' Assigning ItemArray converts each value to its column's type and checks
                ' MaxLength. For example, a qFundCode of 16 characters exceeds the limit of 15 and
                ' is rejected here, before the row joins the table.
                rowsp_GetBndMstStockViewRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the action Add, so the
                ' typed Changing and Changed handlers see the new row.
                Me.Rows.Add(rowsp_GetBndMstStockViewRow)
                Return rowsp_GetBndMstStockViewRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and it builds the copy through
            ''' CreateInstance. Calling InitVars points the copy's column fields at the copy's own
            ''' columns. Without it, the typed accessors could refer to columns that the clone does
            ''' not hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetBndMstStockViewDataTable = CType(MyBase.Clone,sp_GetBndMstStockViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table, for example in Clone. That
            ''' makes the copy this typed class rather than a plain DataTable, which the CType in
            ''' Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetBndMstStockViewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. The DataColumnCollection string indexer returns
            ''' Nothing for a name it does not find, so a renamed column leaves its field empty
            ''' without raising an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
                Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnTTrade = MyBase.Columns("TTrade")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnPVBP = MyBase.Columns("PVBP")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            End Sub
            
            ''' <summary>
            ''' Creates 20 columns in exactly the order the parameterized Add method fills through
            ''' ItemArray, then sets nullability, read-only flags and string lengths.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnAvgCost = New DataColumn("AvgCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAvgCostSC = New DataColumn("AvgCostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostSC)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New DataColumn("TTrade", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnPVBP = New DataColumn("PVBP", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVBP)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' Nine columns refuse DBNull: MaturityDate, qFundCode, UnitFaceValue, CostFC,
                ' CostSC, PurchaseYTM, ValueYTM, AccruedInterest and PurchaseDate. A row that
                ' leaves any of them empty fails when it is added to the table.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Each string limit is enforced when a value is set: 15 characters for qFundCode,
                ' 350 for FundName and 3 for FundCurrency.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnUnitFaceValue.AllowDBNull = false
                ' Nine columns are read-only: MarketValueSC, MarketValueFC, AvgCost, AvgCostSC,
                ' Price, UnGnL, TTrade, Tenor and PVBP. Once a row is in the table, changing one
                ' of these raises ReadOnlyException. They still accept DBNull because AllowDBNull
                ' is left at its default.
                Me.columnMarketValueSC.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnAvgCost.ReadOnly = true
                Me.columnAvgCostSC.ReadOnly = true
                Me.columnPrice.ReadOnly = true
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnTenor.ReadOnly = true
                Me.columnPVBP.ReadOnly = true
                ' A value such as "ABCD" is four characters long and is rejected against this
                ' three-character limit.
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries this table's schema. The row joins the table
            ''' only when it is passed to Addsp_GetBndMstStockViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBndMstStockViewRow() As sp_GetBndMstStockViewRow
                Return CType(Me.NewRow,sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row the table creates is the typed row class.
            ''' The CType casts in NewRow callers and in the event overrides rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetBndMstStockViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so untyped RowChanged subscribers are notified before the
            ''' typed handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Reading the event's backing field skips building the typed event arguments when
                ' nobody has subscribed.
                If (Not (Me.sp_GetBndMstStockViewRowChangedEvent) Is Nothing) Then
                    ' e.Action, for example Add, Change or Commit, is passed through unchanged
                    ' alongside the row cast to its typed class.
                    RaiseEvent sp_GetBndMstStockViewRowChanged(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied, so typed Changing handlers still see the
                ' row's current values.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetBndMstStockViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowChanging(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleted(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs while the row is not yet marked Deleted, so handlers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleting(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table completely instead of leaving it in the
            ''' Deleted state. A later adapter update therefore has no record of the removal; use
            ''' the row's Delete method when the deletion must be sent back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called by XML serialization through XmlSchemaProviderAttribute. It returns a complex
            ''' type for this table and makes sure the DataSet's full schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The sequence accepts zero or more elements from the XML Schema namespace,
                ' followed by at least one diffgram element. Lax processing validates those
                ' elements only when their schema is known.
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
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tie the serialized table back
                ' to this DataSet's namespace and to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBndMstStockViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Takes the schema from a fresh DsProBndBo, so it describes the full DataSet and
                ' not only this table.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is
                ' compared byte for byte with this schema's written form. If an identical copy is
                ' found, the type is returned without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate keeps bytes left over from a
                            ' longer, earlier schema from taking part in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length works as a quick filter; only schemas of the same byte
                            ' length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs or at the end of
                                ' s1. For example, with two 500-byte schemas that differ at the
                                ' 120th byte, the position ends at 120, not 500, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set.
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
                ' Reached when xs has no schema for this namespace or none of them is
                ' byte-identical, so the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUpdInvTypeCalcDataTable
            Inherits TypedTableBase(Of spUpdInvTypeCalcRow)
            
            ''' <summary>
            ''' The column fields give the typed properties direct references to columns, so lookups
            ''' do not go through the collection by name.
            ''' </summary>
            Private columnRemarks As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnOriGL As DataColumn
            
            Private columnNewGL As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the columns are added as a single
            ''' initialization step on a table already named spUpdInvTypeCalc.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUpdInvTypeCalc"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
            ''' Namespace are set only where the source table differs from its DataSet, so otherwise
            ''' they stay inherited. The source table must belong to a DataSet, because
            ''' table.DataSet is read on every path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two different CultureInfo
                ' objects for the same culture count as equal.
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
            ''' The base constructor restores the table from the serialized info. InitVars runs
            ''' after that, once the columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriGLColumn() As DataColumn
                Get
                    Return Me.columnOriGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewGLColumn() As DataColumn
                Get
                    Return Me.columnNewGL
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, which includes rows marked Deleted that have not been accepted
            ''' yet. Browsable(false) hides it from property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Uses a zero-based index into Rows. An index outside the range raises
            ''' IndexOutOfRangeException from the row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdInvTypeCalcRow
                Get
                    Return CType(Me.Rows(index),spUpdInvTypeCalcRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are the typed counterparts of the base row events and carry a
            ''' spUpdInvTypeCalcRowChangeEventHandler payload.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowChanging As spUpdInvTypeCalcRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowChanged As spUpdInvTypeCalcRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowDeleting As spUpdInvTypeCalcRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdInvTypeCalcRowDeleted As spUpdInvTypeCalcRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
