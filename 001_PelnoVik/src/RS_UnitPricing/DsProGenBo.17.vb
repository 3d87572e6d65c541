' Defines two table types inside the DsProGenBo DataSet: a 39-column holding table, keyed on
' qMasterFlag, HistoryDate and qMasterID, with null rules and length limits on its string columns,
' and CheckRecordCount, which has no columns. DataTable.NewRow routes row creation through
' NewRowFromBuilder, so the rows the holding table creates are its typed row class. Its On*
' overrides then re-raise the base row events as typed events. GetTypedTableSchema gives XML
' serialization a schema type and adds the DataSet schema to the caller's set unless a byte
' comparison finds it already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            ''' <summary>
            ''' Builds the whole column layout and its rules in one pass, so every rule below
            ''' depends on the column fields having just been assigned here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns get their ordinals from the order of these Add calls, with qMasterFlag
                ' at 0 and StockCurrency at 38. Any code that reads or sets ItemArray by position
                ' depends on this order, so adding or moving a column shifts every later position.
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
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' UTFlag is typed Short while Frequency and DayCountBasis are Integer. A value
                ' must convert to the column's own type when it is assigned, or the assignment
                ' throws.
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDayCountBasis)
                Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedRate)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatIndex)
                Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFixedRate)
                Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFloatIndex)
                Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondPrincipal)
                Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerType)
                Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapExRate)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' The final True makes this unique constraint the table's primary key. Adding a
                ' second row with the same qMasterFlag, HistoryDate and qMasterID triple, such as
                ' (1, a given date, "A") twice, throws a ConstraintException. Rows.Find on this
                ' table takes these three values in this order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' The columns set to AllowDBNull false have no default other than DBNull. A row
                ' added without values for them fails when Rows.Add runs, not when NewRow runs.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnParcelID.AllowDBNull = false
                ' MaxLength applies only to String columns. Assigning a longer value throws, so
                ' Status accepts one character ("A" passes and "AB" fails) and StockCurrency
                ' accepts at most three.
                Me.columnParcelID.MaxLength = 50
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnUTFlag.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                ' Only eleven columns may hold DBNull: Frequency, DayCountBasis, FixedRate,
                ' WSPrice, ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal,
                ' DerType and SwapExRate. Readers of those columns must check for null before
                ' converting.
                Me.columnValCode.MaxLength = 50
                Me.columnFloatIndex.MaxLength = 15
                Me.columnSecFloatIndex.MaxLength = 15
                Me.columnDerType.MaxLength = 3
                Me.columnStockCurrency.AllowDBNull = false
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has the table's schema. The caller must fill the
            ''' non-null columns and then add it, or it never becomes part of Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' The cast succeeds because DataTable.NewRow builds its rows through
                ' NewRowFromBuilder below.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this each time it materializes a row, including rows it
            ''' loads, so the rows come out as the typed class and the casts in this table hold.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class this table holds, for cases where it needs the
            ''' row type rather than a row instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so plain DataTable RowChanged subscribers are notified
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' The handler check skips building a typed event-args object when nobody has
                ' subscribed. e.Row can be cast because NewRowFromBuilder is how this table
                ' creates its rows.
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the value is committed, so a typed handler that throws
                ' here stops the edit, just as a base handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires the row is already in the Deleted state, so typed
                ' handlers can identify the row but should not expect to read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting is raised with the row still intact, which makes it the last point at
                ' which handlers can read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once. Unlike row.Delete, it
            ''' leaves no Deleted row behind for a later update to act on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute points XML serialization at this method. It returns a
            ''' complex type describing the table as open content plus a diffgram, and ensures that
            ''' the full DsProGenBo schema is present in xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim [type] As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProGenBo instance is created only so its Namespace and serializable
                ' schema can be read.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' and Lax means they are validated only when a matching declaration is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where the table's row data appears.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed-value attributes record the DataSet namespace and this table's class
                ' name, so the schema type names the table it describes.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                [type].Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable"
                [type].Attributes.Add(attribute2)
                [type].Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A schema is added without a comparison only when xs has nothing for the target
                ' namespace. Otherwise each schema already registered under that namespace is
                ' compared against the DataSet schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and reused as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate so that bytes from a longer,
                            ' earlier schema cannot remain at its end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading. A
                            ' 1200-byte candidate against a 1180-byte reference, for example, goes
                            ' straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Bytes are read in step until the first mismatch or until s1 is
                                ' exhausted. The loop body is empty because ReadByte advances both
                                ' positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A loop that ends with s1 at its end is treated as equal content,
                                ' and the method returns without adding a second copy of the
                                ' schema.
                                If (s1.Position = s1.Length) Then
                                    Return [type]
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
                ' This is reached when the namespace is absent or no candidate matched, so xs may
                ' end up holding more than one schema for the same target namespace.
                xs.Add(dsSchema)
                Return [type]
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class CheckRecordCountDataTable
            Inherits TypedTableBase(Of CheckRecordCountRow)
            
            ''' <summary>
            ''' The constructor sets TableName before InitClass and wraps InitClass in BeginInit and
            ''' EndInit, so any schema work done during setup is applied as one batch.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "CheckRecordCount"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the table-level settings from another table, not its columns or rows.
            ''' The table passed in must belong to a DataSet, because its DataSet's settings are
            ''' read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so values inherited from that DataSet stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, which is the culture name,
                ' rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart and are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from serialized data. InitVars then runs
                ' to rebind this class's own state to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is simply the
            ''' live row count.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An out-of-range index throws from Rows(index). The cast holds for rows created
            ''' through NewCheckRecordCountRow or NewRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CheckRecordCountRow
                Get
                    Return CType(Me.Rows(index),CheckRecordCountRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of these four events take CheckRecordCountRowChangeEventHandler, the typed
            ''' counterpart of the base row change events.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event CheckRecordCountRowChanging As CheckRecordCountRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event CheckRecordCountRowChanged As CheckRecordCountRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event CheckRecordCountRowDeleting As CheckRecordCountRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event CheckRecordCountRowDeleted As CheckRecordCountRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have come from this table's NewRow or NewCheckRecordCountRow. Adding a
            ''' row that belongs to another table, or one already added, throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddCheckRecordCountRow(ByVal row As CheckRecordCountRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddCheckRecordCountRow() As CheckRecordCountRow
                Dim rowCheckRecordCountRow As CheckRecordCountRow = CType(Me.NewRow,CheckRecordCountRow)
                ' A zero-length array supplies no values. The table has no columns, so the new row
                ' is complete as it stands before it is added.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowCheckRecordCountRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowCheckRecordCountRow)
                Return rowCheckRecordCountRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema without the rows and builds the copy through
                ' CreateInstance, which is why the cast to CheckRecordCountDataTable succeeds.
                Dim cln As CheckRecordCountDataTable = CType(MyBase.Clone,CheckRecordCountDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and Copy in the base class call this to get an empty instance of the derived
            ''' type rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New CheckRecordCountDataTable()
            End Function
            
            ''' <summary>
            ''' Clone and the serialization constructor both call this hook. Its body is empty
            ''' because there are no column fields to rebind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty because CheckRecordCount defines no columns, constraints or limits, so the
            ''' constructor's BeginInit and EndInit pair surrounds no schema work.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It joins the table only when passed to
            ''' AddCheckRecordCountRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewCheckRecordCountRow() As CheckRecordCountRow
                Return CType(Me.NewRow,CheckRecordCountRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
