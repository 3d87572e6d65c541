' Builds and maintains typed tables inside the DsProEqtBo DataSet: a stored-procedure result table
' with row creation, cloning, column binding, row events and an XML schema provider, and an
' event-transaction table with its constructors and column accessors. InitClass creates the
' columns on a new table, while InitVars only re-binds the column fields to columns that already
' exist after cloning or deserialization. New rows are built through NewRow, which calls
' NewRowFromBuilder, so every row is of the typed row class. Row events from the base DataTable
' are raised again as typed events after the base handlers run. GetTypedTableSchema describes the
' table for XML serialization and adds the DataSet schema to the caller's set only when an
' identical copy is not already there.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCorpEvtSplitDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCorpEvtSplitDataRow)
        
        ''' <summary>
        ''' Attaches a row the caller already built with NewspGetCorpEvtSplitDataRow and filled in;
        ''' DataRowCollection.Add throws ArgumentException if the row already belongs to this or
        ''' another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it; the parameter order must
        ''' match the column order created in InitClass, because the values are assigned by
        ''' position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            ' The 27 values line up one to one with the 27 columns added in InitClass, so
            ' ExchgRateSF, the 14th entry, lands in the only Double column. Reordering either list
            ' would put values into the wrong columns or fail the type conversion.
            Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
            ' Assigning ItemArray converts each value to its column type and checks string
            ' MaxLength; an EventID of 20 characters against the limit of 19 makes the assignment
            ' throw before the row is added.
            rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action, so the typed events
            ' below fire for rows created here.
            Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
            Return rowspGetCorpEvtSplitDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance; InitVars
            ' then points the column fields of that instance at its own columns, so typed
            ' accessors on the clone do not read through fields that are still unset.
            Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy call this to get an instance of this typed class; if it returned
            ' a plain DataTable, the CType in Clone would throw InvalidCastException.
            Return New spGetCorpEvtSplitDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name, and the string indexer returns Nothing when the name
            ' is absent, so these names must match the ones InitClass uses or the field stays
            ' Nothing without any error.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no expression and with MappingType.Element, so it is
            ' written as a child element in XML; the order of the Add calls fixes the position
            ' used by ItemArray in the Add overload.
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnSplitType = New Global.System.Data.DataColumn("SplitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitType)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnUFV = New Global.System.Data.DataColumn("UFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV)
            Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnSCTaxDiv = New Global.System.Data.DataColumn("SCTaxDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxDiv)
            Me.columnSCTEDiv = New Global.System.Data.DataColumn("SCTEDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTEDiv)
            Me.columnSCTaxAmt = New Global.System.Data.DataColumn("SCTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTaxAmt)
            Me.columnSCOthCharges = New Global.System.Data.DataColumn("SCOthCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCOthCharges)
            Me.columnSCIncPur = New Global.System.Data.DataColumn("SCIncPur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCIncPur)
            ' ExchgRateSF is Double while the other amount columns are Decimal, so callers must
            ' pass a Double here and expect binary floating-point rounding in this column only.
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFCTaxDiv = New Global.System.Data.DataColumn("FCTaxDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxDiv)
            Me.columnFCTEDiv = New Global.System.Data.DataColumn("FCTEDiv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTEDiv)
            Me.columnFCTaxAmt = New Global.System.Data.DataColumn("FCTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTaxAmt)
            Me.columnFCOthCharges = New Global.System.Data.DataColumn("FCOthCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCOthCharges)
            Me.columnFCIncPur = New Global.System.Data.DataColumn("FCIncPur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCIncPur)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            ' MaxLength is enforced only on the String columns, so only these eight get a limit;
            ' for example, storing a 16-character qFundCode is rejected because its limit is 15.
            Me.columnEventID.MaxLength = 19
            Me.columnSplitType.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.MaxLength = 20
            ' This is Integer.MaxValue, so in practice Remarks has no length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnContractNote.MaxLength = 20
            Me.columnStockName.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
            ' Returns a detached row with column defaults; the row is not in Rows until it is
            ' passed to AddspGetCorpEvtSplitDataRow.
            Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this factory, which is why every row of this table is the
            ' typed row class.
            Return New spGetCorpEvtSplitDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it creates typed row arrays.
            Return GetType(spGetCorpEvtSplitDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, and then the typed event is raised; the cast relies on
            ' rows of this table being built by NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed; an exception thrown by a handler of either
            ' event cancels the add or edit.
            MyBase.OnRowChanging(e)
            RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this event runs, the row is in the Deleted state, so handlers that read
            ' its current values get DeletedRowInaccessibleException; the original version is
            ' still readable.
            MyBase.OnRowDeleted(e)
            RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
            ' Remove detaches the row at once, unlike Delete, which only marks it; a removed row
            ' does not appear in GetChanges, so no deletion is passed on to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The DiffGram element is required and, with MaxOccurs left at its default, appears
            ' exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh DataSet supplies the schema, so the result does not depend on any data
            ' loaded into an existing instance.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adding the same schema twice to an XmlSchemaSet can clash, so each schema already
            ' registered under the target namespace is serialized and compared byte by byte with
            ' this one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate schema is compared on its own and not
                        ' appended to the bytes of the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot be identical, so the byte comparison is skipped
                        ' for that candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams together and stops at the end of s1 or at the
                            ' first unequal pair. For example, with two 500-byte streams that
                            ' differ at index 120, both reads advance, so the loop leaves
                            ' s1.Position at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full match leaves s1 at its end; in that case the identical
                            ' schema is already in xs, so the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this namespace is registered or none of those present
            ' matches byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexInvEventTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexInvEventTrnRow)
        
        ''' <summary>
        ''' These fields are set by InitClass or InitVars and exposed through the read-only Column
        ''' properties; each stays Nothing until one of those methods has run.
        ''' </summary>
        Private columnqEventMainID As Global.System.Data.DataColumn
        
        Private columnqEventGroupID As Global.System.Data.DataColumn
        
        Private columnqEventType As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventGrpName As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnDateEx As Global.System.Data.DataColumn
        
        Private columnExpiryDate As Global.System.Data.DataColumn
        
        Private columnqActionCode As Global.System.Data.DataColumn
        
        Private columnCPContactPerson As Global.System.Data.DataColumn
        
        Private columnCPTel As Global.System.Data.DataColumn
        
        Private columnCPEmail As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table named LorvoVexInvEventTrn; BeginInit and EndInit bracket the
        ''' column setup in InitClass so that it is handled as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexInvEventTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects with the
            ' same name, such as en-US, count as equal and the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the bound DataColumn objects, so callers can use them in
        ''' Select, DataView filters or typed row lookups without repeating the column name strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventMainIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventMainID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventGrpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventGrpName
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
