' Defines strongly typed tables nested in the DsProEqtBo DataSet: one holds corporate-event split
' data, one holds event transaction rows. Rows are created by NewRow, which calls
' NewRowFromBuilder so that every row is the typed row class. The typed Add and Remove helpers and
' the row-event overrides all depend on that guarantee. Each column is cached in a field, set by
' InitClass when the columns are built and by InitVars when they already exist after cloning or
' deserialization. A shared schema method builds an XML schema type for the table and registers
' the DataSet schema in a schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_UnitPricing
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class spGetCorpEvtSplitDataDataTable
        Inherits TypedTableBase(Of spGetCorpEvtSplitDataRow)
        
        ''' <summary>
        ''' The four typed events below are raised only by the OnRow* overrides further down. Each
        ''' override wraps the base DataRowChangeEventArgs, casts its row to the typed row class and
        ''' passes on the same action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowChanging As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowChanged As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowDeleting As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event spGetCorpEvtSplitDataRowDeleted As spGetCorpEvtSplitDataRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddspGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGetCorpEvtSplitDataRow(ByVal EventID As String, ByVal SplitType As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal UFV As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCNetProceed As Decimal, ByVal SCTaxDiv As Decimal, ByVal SCTEDiv As Decimal, ByVal SCTaxAmt As Decimal, ByVal SCOthCharges As Decimal, ByVal SCIncPur As Decimal, ByVal ExchgRateSF As Double, ByVal FCTaxDiv As Decimal, ByVal FCTEDiv As Decimal, ByVal FCTaxAmt As Decimal, ByVal FCOthCharges As Decimal, ByVal FCIncPur As Decimal, ByVal Remarks As String, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal ContractNote As String, ByVal TradeDate As Date, ByVal AccDate As Date, ByVal PayDate As Date, ByVal StockName As String) As spGetCorpEvtSplitDataRow
            Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            ' ItemArray is positional, so this array must follow the column order created in
            ' InitClass. For example, UFV is the sixth value and the sixth column added. Inserting
            ' or reordering a column without changing this list would shift values into the wrong
            ' columns or cause conversion errors.
            Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
            ' Assigning ItemArray converts each value to its column's type and checks the
            ' MaxLength limits set in InitClass. A StockName longer than 200 characters, for
            ' example, fails here, before the row is added.
            rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
            ' The row is attached only after every value is set, so the change events raised by
            ' the add already see the complete row.
            Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
            Return rowspGetCorpEvtSplitDataRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance obtained through
            ' CreateInstance, but the copy's column fields start empty. InitVars rebinds them by
            ' name to the cloned columns, so the typed accessors on the clone refer to its own
            ' columns.
            Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base cloning and copying call this, which makes them produce this typed table rather
            ' than a plain DataTable.
            Return New spGetCorpEvtSplitDataDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnSplitType = MyBase.Columns("SplitType")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnUFV = MyBase.Columns("UFV")
            Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnSCTaxDiv = MyBase.Columns("SCTaxDiv")
            Me.columnSCTEDiv = MyBase.Columns("SCTEDiv")
            Me.columnSCTaxAmt = MyBase.Columns("SCTaxAmt")
            Me.columnSCOthCharges = MyBase.Columns("SCOthCharges")
            Me.columnSCIncPur = MyBase.Columns("SCIncPur")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnFCTaxDiv = MyBase.Columns("FCTaxDiv")
            Me.columnFCTEDiv = MyBase.Columns("FCTEDiv")
            Me.columnFCTaxAmt = MyBase.Columns("FCTaxAmt")
            Me.columnFCOthCharges = MyBase.Columns("FCOthCharges")
            Me.columnFCIncPur = MyBase.Columns("FCIncPur")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New DataColumn("EventID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnSplitType = New DataColumn("SplitType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitType)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnUFV = New DataColumn("UFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV)
            Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnSCTaxDiv = New DataColumn("SCTaxDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxDiv)
            Me.columnSCTEDiv = New DataColumn("SCTEDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTEDiv)
            Me.columnSCTaxAmt = New DataColumn("SCTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxAmt)
            Me.columnSCOthCharges = New DataColumn("SCOthCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCOthCharges)
            Me.columnSCIncPur = New DataColumn("SCIncPur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCIncPur)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFCTaxDiv = New DataColumn("FCTaxDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxDiv)
            Me.columnFCTEDiv = New DataColumn("FCTEDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTEDiv)
            Me.columnFCTaxAmt = New DataColumn("FCTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxAmt)
            Me.columnFCOthCharges = New DataColumn("FCOthCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCOthCharges)
            Me.columnFCIncPur = New DataColumn("FCIncPur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCIncPur)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            ' The length limits apply only to the string columns and are set after all columns
            ' have been added. A longer string is rejected when it is assigned to the column.
            Me.columnEventID.MaxLength = 19
            Me.columnSplitType.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.MaxLength = 20
            ' This is Integer.MaxValue, which in practice places no length limit on Remarks.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnContractNote.MaxLength = 20
            Me.columnStockName.MaxLength = 200
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds. The returned
            ' row is detached and must still be added with AddspGetCorpEvtSplitDataRow.
            Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every new row, which is why the casts in the event
            ' overrides and helpers are valid.
            Return New spGetCorpEvtSplitDataRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it builds typed row arrays.
            Return GetType(spGetCorpEvtSplitDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so standard RowChanged subscribers are notified before
            ' the typed event fires.
            MyBase.OnRowChanged(e)
            RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed. An exception thrown by a handler
            ' of either event propagates and aborts the change.
            MyBase.OnRowChanging(e)
            RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row's state has become Deleted. Reading current column values from
            ' the row at this point throws, so handlers should use original values if they need
            ' them.
            MyBase.OnRowDeleted(e)
            RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            ' Rows.Remove detaches the row immediately instead of only marking it Deleted. No
            ' pending deletion is left for a later update of the table's source, which calling
            ' Delete on the row would keep.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its namespace and serializable
            ' schema.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs expresses an unbounded count in the XML schema object
            ' model.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 makes the diffgram element mandatory, while the schema elements
            ' before it are optional.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this target namespace, each one is serialized and
            ' compared byte for byte with the DataSet schema. This avoids adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied on each pass so that bytes from the previously compared
                        ' schema cannot remain past the new schema's end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first differing byte. ReadByte has already advanced past a mismatch,
                            ' so with two 1200-byte streams that differ at byte 40, s1.Position
                            ' ends at 41, not 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to length means every byte matched. An identical
                            ' schema is already registered, so the type is returned without
                            ' changing xs.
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
            ' Reached when the namespace is absent or no stored schema matched exactly. A schema
            ' that differs but shares the namespace stays in the set alongside the one added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexInvEventTrnDataTable
        Inherits TypedTableBase(Of LorvoVexInvEventTrnRow)
        
        ''' <summary>
        ''' Cached column references exposed by the ...Column properties. They are filled by
        ''' InitClass in the default constructor and by InitVars in the deserialization constructor;
        ''' the copy constructor sets neither.
        ''' </summary>
        Private columnqEventMainID As DataColumn
        
        Private columnqEventGroupID As DataColumn
        
        Private columnqEventType As DataColumn
        
        Private columnEventName As DataColumn
        
        Private columnEventGrpName As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnExchange As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnDateEx As DataColumn
        
        Private columnExpiryDate As DataColumn
        
        Private columnqActionCode As DataColumn
        
        Private columnCPContactPerson As DataColumn
        
        Private columnCPTel As DataColumn
        
        Private columnCPEmail As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexInvEventTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Values the source merely inherits are therefore not pinned on
            ' the new table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then binds the cached fields to those restored columns instead of creating new ones,
            ' as InitClass would.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields directly. They therefore reflect whatever
        ''' InitClass or InitVars last assigned, and they stay Nothing on an instance built by the
        ''' copy constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventMainIDColumn() As DataColumn
            Get
                Return Me.columnqEventMainID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventGroupIDColumn() As DataColumn
            Get
                Return Me.columnqEventGroupID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventTypeColumn() As DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventGrpNameColumn() As DataColumn
            Get
                Return Me.columnEventGrpName
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
