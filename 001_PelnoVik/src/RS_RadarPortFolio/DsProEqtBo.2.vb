' Defines two typed tables of the DsProEqtBo DataSet. The split-data table stores 27 columns of
' corporate-event split data: string codes, Decimal amounts, one Double exchange rate and three
' dates. It offers typed ways to add, create and remove rows, and it re-raises the base row-change
' notifications as typed events. Its column fields must be bound, by InitClass when columns are
' built or by InitVars when they already exist, before the typed members can reach their columns.
' GetTypedTableSchema describes the table for XML and adds the DataSet schema to the caller's set
' unless a byte-identical copy is already there. The LorvoVexInvEventTrn table has three
' constructors (new, from another table, or deserialised) and exposes its columns through
' read-only properties.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Runtime.Serialization
Imports GZipEncoder
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class spGetCorpEvtSplitDataDataTable
            Inherits TypedTableBase(Of spGetCorpEvtSplitDataRow)
            
            ''' <summary>
            ''' The four typed events are raised only from the matching OnRow* overrides below,
            ''' after the base DataTable has handled the change, so any handler sees the row already
            ''' cast to spGetCorpEvtSplitDataRow along with the DataRowAction.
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
            Public Overloads Function AddspGetCorpEvtSplitDataRow( _
                        ByVal EventID As String,  _
                        ByVal SplitType As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qCPCode As String,  _
                        ByVal UFV As Decimal,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCNetProceed As Decimal,  _
                        ByVal SCTaxDiv As Decimal,  _
                        ByVal SCTEDiv As Decimal,  _
                        ByVal SCTaxAmt As Decimal,  _
                        ByVal SCOthCharges As Decimal,  _
                        ByVal SCIncPur As Decimal,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal FCTaxDiv As Decimal,  _
                        ByVal FCTEDiv As Decimal,  _
                        ByVal FCTaxAmt As Decimal,  _
                        ByVal FCOthCharges As Decimal,  _
                        ByVal FCIncPur As Decimal,  _
                        ByVal Remarks As String,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal ContractNote As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal StockName As String) As spGetCorpEvtSplitDataRow
                ' NewRow reaches NewRowFromBuilder below, so the object really is a
                ' spGetCorpEvtSplitDataRow and this CType cannot fail.
                Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
                ' Values are matched to columns by position, not by name, so this order must
                ' follow the order of Columns.Add in InitClass exactly: 27 values, with EventID at
                ' ordinal 0 and StockName at ordinal 26. Reordering either list silently puts
                ' values into the wrong columns or fails type conversion, for example a Date
                ' landing in a Decimal column.
                Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
                ' Setting ItemArray checks each value against its column, including MaxLength. An
                ' EventID of 20 characters exceeds the limit of 19 and throws before the row is
                ' added.
                rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
                ' The values are set while the row is still detached and only then added, so the
                ' Changing and Changed events fire once, with action Add, for a fully populated
                ' row.
                Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
                Return rowspGetCorpEvtSplitDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then re-reads the clone's column fields by name, so that
                ' its typed members refer to its own DataColumn objects.
                Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base DataTable create copies of the derived type rather than a plain
                ' DataTable.
                Return New spGetCorpEvtSplitDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' InitVars only looks existing columns up by name and creates none. A name missing
                ' from Columns leaves the field Nothing, and any typed accessor that uses that
                ' field then fails.
                Me.columnEventID = Me.Columns("EventID")
                Me.columnSplitType = Me.Columns("SplitType")
                Me.columnqFundCode = Me.Columns("qFundCode")
                Me.columnqStockCode = Me.Columns("qStockCode")
                Me.columnqCPCode = Me.Columns("qCPCode")
                Me.columnUFV = Me.Columns("UFV")
                Me.columnSCGrossProceed = Me.Columns("SCGrossProceed")
                Me.columnSCNetProceed = Me.Columns("SCNetProceed")
                Me.columnSCTaxDiv = Me.Columns("SCTaxDiv")
                Me.columnSCTEDiv = Me.Columns("SCTEDiv")
                Me.columnSCTaxAmt = Me.Columns("SCTaxAmt")
                Me.columnSCOthCharges = Me.Columns("SCOthCharges")
                Me.columnSCIncPur = Me.Columns("SCIncPur")
                Me.columnExchgRateSF = Me.Columns("ExchgRateSF")
                Me.columnFCTaxDiv = Me.Columns("FCTaxDiv")
                Me.columnFCTEDiv = Me.Columns("FCTEDiv")
                Me.columnFCTaxAmt = Me.Columns("FCTaxAmt")
                Me.columnFCOthCharges = Me.Columns("FCOthCharges")
                Me.columnFCIncPur = Me.Columns("FCIncPur")
                Me.columnRemarks = Me.Columns("Remarks")
                Me.columnCostSC = Me.Columns("CostSC")
                Me.columnCostFC = Me.Columns("CostFC")
                Me.columnContractNote = Me.Columns("ContractNote")
                Me.columnTradeDate = Me.Columns("TradeDate")
                Me.columnAccDate = Me.Columns("AccDate")
                Me.columnPayDate = Me.Columns("PayDate")
                Me.columnStockName = Me.Columns("StockName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' InitClass creates every column and adds it in this order, which fixes the
                ' ordinals used by AddspGetCorpEvtSplitDataRow. MappingType.Element makes each
                ' column serialise as a child XML element rather than as an attribute.
                Me.columnEventID = New DataColumn("EventID", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnEventID)
                Me.columnSplitType = New DataColumn("SplitType", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSplitType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqCPCode)
                ' Money columns use Decimal so that sums stay exact in base 10, for example 0.1 +
                ' 0.2 equals exactly 0.3.
                Me.columnUFV = New DataColumn("UFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnUFV)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCNetProceed)
                Me.columnSCTaxDiv = New DataColumn("SCTaxDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCTaxDiv)
                Me.columnSCTEDiv = New DataColumn("SCTEDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCTEDiv)
                Me.columnSCTaxAmt = New DataColumn("SCTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCTaxAmt)
                Me.columnSCOthCharges = New DataColumn("SCOthCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCOthCharges)
                Me.columnSCIncPur = New DataColumn("SCIncPur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSCIncPur)
                ' ExchgRateSF is the only Double column, so rates may carry binary rounding that
                ' the Decimal amounts do not.
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnExchgRateSF)
                Me.columnFCTaxDiv = New DataColumn("FCTaxDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFCTaxDiv)
                Me.columnFCTEDiv = New DataColumn("FCTEDiv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFCTEDiv)
                Me.columnFCTaxAmt = New DataColumn("FCTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFCTaxAmt)
                Me.columnFCOthCharges = New DataColumn("FCOthCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFCOthCharges)
                Me.columnFCIncPur = New DataColumn("FCIncPur", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFCIncPur)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnRemarks)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnCostFC)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnContractNote)
                ' TradeDate, AccDate and PayDate are Date columns. A value read from a source that
                ' allows nulls arrives as DBNull, not as a Date.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnAccDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnPayDate)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnStockName)
                ' Length limits are set only on the string columns, after all columns have been
                ' added. Longer strings are rejected whenever a value is assigned.
                Me.columnEventID.MaxLength = 19
                Me.columnSplitType.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.MaxLength = 20
                ' Integer.MaxValue removes any practical length limit on Remarks.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnContractNote.MaxLength = 20
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
                ' The new row is detached: it has this table's schema but is not in Rows until
                ' passed to AddspGetCorpEvtSplitDataRow.
                Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, so every row this table creates is typed.
                Return New spGetCorpEvtSplitDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class to use when it builds arrays of rows.
                Return GetType(spGetCorpEvtSplitDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base is called first, so handlers on the plain DataTable events run before
                ' the typed event below.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing when no handler is attached, which skips
                ' creating the event-args object.
                If (Not (Me.spGetCorpEvtSplitDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler can still inspect the row
                ' and the proposed action.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetCorpEvtSplitDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so reading its current values
                ' throws; only the original version can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
                ' Rows.Remove deletes the row and accepts that change in one step. A later
                ' data-adapter update therefore never sees it as a deleted row to send.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialisation uses for this table: a sequence
                ' that admits any XSD-namespace content and a required diffgram element, plus
                ' fixed attributes naming the DataSet namespace and the table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProEqtBo is created only to read its Namespace and its
                ' serialisable schema.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs serves as unbounded, so any number of schema
                ' elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required, so the table data is expected
                ' to arrive as a diffgram.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so any instance whose namespace differs from the
                ' DataSet's fails validation.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema is skipped only when one with the same target namespace is already in
                ' the set and is byte-for-byte identical. A schema with the same namespace but
                ' different content does not block the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier schema cannot remain and distort the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is cheap and rules out most mismatches; only
                            ' equal lengths lead to the byte-by-byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop body is intended: the condition itself reads one
                                ' byte from each stream and advances both positions until a byte
                                ' differs or s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For two
                                ' 500-byte schemas that are equal, Position reaches 500, which
                                ' equals Length, and the type returns without adding anything. If
                                ' the bytes differ at index 40, the scan stops at Position 41 and
                                ' the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs even on the early Return above, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no schema in it is
                ' identical. The DataSet schema is then added once and the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexInvEventTrnDataTable
            Inherits TypedTableBase(Of LorvoVexInvEventTrnRow)
            
            ''' <summary>
            ''' Each field below holds one column of the table and is returned as is by its matching
            ''' property.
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
                ' BeginInit and EndInit bracket the column setup, so the table completes its
                ' initialisation only once InitClass has added everything. TableName is set before
                ' that.
                MyBase.New
                Me.TableName = "LorvoVexInvEventTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings, not columns or rows. Because table.DataSet is
                ' read, the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the source's DataSet. Otherwise
                ' this table keeps its own default, which is expected to match once it is placed
                ' in a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two CultureInfo
                ' objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' MinimumCapacity lets the new table pre-size its row storage the way the source
                ' did.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the schema and data from the serialised form.
                ' InitVars then binds the column fields to the restored columns, which InitClass
                ' would otherwise have done.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventMainIDColumn() As DataColumn
                Get
                    ' Each column property returns the field as is, so it is Nothing until
                    ' InitClass or InitVars has bound it.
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
