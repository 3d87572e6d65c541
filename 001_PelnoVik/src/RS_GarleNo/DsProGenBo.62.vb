' Defines strongly typed DataTable classes inside the DsProGenBo DataSet: one table of five
' currency-check result columns and the start of a much wider position-history table. Each table
' keeps its DataColumn objects in private fields, filled either by InitClass (which builds the
' columns) or by InitVars (which finds existing columns by name after Clone or deserialization).
' Every row the table makes comes from NewRowFromBuilder, so Rows only ever holds the typed row
' class, and the indexer and events depend on that cast. GetTypedTableSchema supplies the XML
' schema used when the table is serialized, and adds the DataSet's schema to the caller's set only
' if no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_EodExchangeCheckDataTable
        Inherits TypedTableBase(Of sp_EodExchangeCheckRow)
        
        ''' <summary>
        ''' Returns the cached column object, so callers can index rows or build expressions without
        ''' a name lookup; it stays Nothing until InitClass or InitVars has set the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' PassFlag holds an Integer and is marked read-only in InitClass, so its value can be set
        ''' only while a row is detached, as Addsp_EodExchangeCheckRow does before adding the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Message is read-only once a row is in the table and limited to 130 characters by
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        ''' <summary>
        ''' FXSource is typed as Short, so values outside the Int16 range fail when they are stored
        ''' in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is a position in Rows, so an out-of-range value throws. The cast cannot fail,
        ''' because NewRowFromBuilder makes every row of this table the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckRow
            Get
                Return CType(Me.Rows(index),sp_EodExchangeCheckRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events; the On... overrides below raise them after the base handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowChanging As sp_EodExchangeCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowChanged As sp_EodExchangeCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowDeleting As sp_EodExchangeCheckRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodExchangeCheckRowDeleted As sp_EodExchangeCheckRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and created by this table, through Newsp_EodExchangeCheckRow
        ''' for instance; a row already held by this or another table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values map to columns by position in the order InitClass adds them. For example ("AUD",
        ''' "USD", 1, "ok", 2) fills FundCurrency, StockCurrency, PassFlag, Message and FXSource in
        ''' turn. A four-character currency breaks the MaxLength of 3 and throws before the row is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodExchangeCheckRow(ByVal FundCurrency As String, ByVal StockCurrency As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' holds.
            Dim rowsp_EodExchangeCheckRow As sp_EodExchangeCheckRow = CType(Me.NewRow,sp_EodExchangeCheckRow)
            Dim columnValuesArray() As Object = New Object() {FundCurrency, StockCurrency, PassFlag, Message, FXSource}
            ' Setting ItemArray while the row is still detached is what lets the read-only
            ' PassFlag and Message columns receive values at all.
            rowsp_EodExchangeCheckRow.ItemArray = columnValuesArray
            ' Adding runs the table's constraint checks and raises the changing and changed events
            ' with the Add action; if a check fails, the row is not added.
            Me.Rows.Add(rowsp_EodExchangeCheckRow)
            Return rowsp_EodExchangeCheckRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance from CreateInstance but not the data.
        ''' The clone's fields may not point at its final columns, so InitVars re-links them by name
        ''' before the clone is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_EodExchangeCheckDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone and Copy make the typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_EodExchangeCheckDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in a table whose columns already exist. A missing name
        ''' leaves that field Nothing, and the matching ...Column property then returns Nothing as
        ''' well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
            Me.columnFXSource = MyBase.Columns("FXSource")
        End Sub
        
        ''' <summary>
        ''' Builds the five columns from scratch; the order of the Columns.Add calls sets the
        ''' ItemArray positions that Addsp_EodExchangeCheckRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            Me.columnFXSource = New DataColumn("FXSource", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSource)
            ' Both currency columns accept at most three characters; a longer string is rejected
            ' when assigned.
            Me.columnFundCurrency.MaxLength = 3
            Me.columnStockCurrency.MaxLength = 3
            ' Read-only columns reject edits to rows already in the table, so these two values are
            ' fixed once a row is added.
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        ''' <summary>
        ''' The new row is detached: it has the typed accessors but is not in Rows until
        ''' Addsp_EodExchangeCheckRow(row) adds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodExchangeCheckRow() As sp_EodExchangeCheckRow
            Return CType(Me.NewRow,sp_EodExchangeCheckRow)
        End Function
        
        ''' <summary>
        ''' Every NewRow call ends here, which is the single point that makes each row the typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_EodExchangeCheckRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it creates row arrays internally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_EodExchangeCheckRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' ones. The check of the backing delegate avoids building event arguments when no one has
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_EodExchangeCheckRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckRowChanged(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed, with the same action value as the base event, so
        ''' typed handlers can tell an add from a change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodExchangeCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckRowChanging(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted; the row stays in Rows with Deleted state until
        ''' changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodExchangeCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckRowDeleted(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete is applied, so typed handlers can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodExchangeCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodExchangeCheckRowDeleting(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row entirely instead of marking it Deleted, so the removal leaves
        ''' no pending change behind for a later update to see.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that stands in for this table in XML serialization. The type has
        ''' an open element sequence and two fixed attributes naming the DataSet namespace and this
        ''' table type, and the DataSet schema is added to xs unless an identical one is already
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Accepts zero or more elements from the XML Schema namespace; Decimal.MaxValue stands
            ' for an unbounded MaxOccurs.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires exactly one diffgram element: MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1. Lax processing validates only what the reader knows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader map the XML back to this DataSet namespace and
            ' table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodExchangeCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Asks a fresh DsProGenBo instance for its schema, so the result does not depend on
            ' any loaded data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only a set that already holds schemas for the same target namespace needs the
            ' comparison below; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1; each candidate is written to s2
                    ' and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps a longer earlier candidate from
                        ' leaving stale bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot match, so the byte loop runs only for equal
                        ' sizes. For two 500-byte streams that first differ at byte 120, the loop
                        ' stops with s1.Position at 120, short of 500, and the next candidate is
                        ' tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose: each ReadByte in the condition
                            ' advances both streams, and it ends at the first mismatch or at the
                            ' end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the same schema
                            ' is already present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte, so the
            ' set gains this schema exactly once here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
        
        ''' <summary>
        ''' Each field caches one column of this table so the ...Column properties below can return
        ''' it directly; until the columns are built or re-linked, these fields stay Nothing.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRefMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnDRGainsStock As DataColumn
        
        Private columnCRGainsStock As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnDRGainsExchg As DataColumn
        
        Private columnCRGainsExchg As DataColumn
        
        Private columnTIncome As DataColumn
        
        Private columnTRealisedGain As DataColumn
        
        Private columnTRealisedGainFX As DataColumn
        
        Private columnTUnrealisedGainsStock As DataColumn
        
        Private columnTUnrealisedGainsExchg As DataColumn
        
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
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqIntSector As DataColumn
        
        Private columnqRank As DataColumn
        
        Private columnBoard As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnBndCalc_c As DataColumn
        
        Private columnExFaceValue As DataColumn
        
        Private columnExPreAcq As DataColumn
        
        Private columnExPreAcqSC As DataColumn
        
        Private columnPreAcqSC As DataColumn
        
        Private columnTestValue As DataColumn
        
        Private columnvaHedgeTagKey As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        Private columnValFlag As DataColumn
        
        Private columnDuration As DataColumn
        
        Private columnMaturityProfit As DataColumn
        
        Private columnFoFV As DataColumn
        
        ''' <summary>
        ''' Sets the table name before building columns, and wraps InitClass in BeginInit and
        ''' EndInit, so the column setup is treated as a single initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentUTFHolding"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source's DataSet, so otherwise the
        ''' new table keeps following its own DataSet. The source table must belong to a DataSet, or
        ''' reading table.DataSet fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' Deserialization restores the columns through the base constructor, so InitVars only has
        ''' to re-link the fields by name instead of building new columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column cached in columnqMasterFlag; it is Nothing if the table has not been
        ''' initialized or the column was not found by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        ''' <summary>
        ''' HistoryDate and the date columns that follow give typed access for filters and sorts,
        ''' without looking up the column by name on each use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' qFundCode and qStockCode are returned as cached column objects, so lookups by fund and
        ''' stock can use them directly in Select expressions or DataView sorts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' ParcelID and UnitFaceValue follow the same pattern as the properties above; each returns
        ''' the field as last set, with no check that it still belongs to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
