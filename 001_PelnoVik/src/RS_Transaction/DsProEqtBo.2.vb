' Holds part of the typed DsProEqtBo DataSet, which nests two strongly typed DataTable classes.
' The first table defines 27 columns (strings, decimals, one Double and three dates) and lets
' callers add, create and remove typed rows, clone the table, receive typed row-change events and
' publish an XML schema. InitClass builds the columns and keeps each one in a field, and InitVars
' re-reads those fields by column name whenever the columns come from elsewhere, such as a clone
' or a deserialized stream. The second table declares 17 column fields, sets its name and column
' layout in its public constructor, and exposes its columns through read-only properties.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_Transaction
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetCorpEvtSplitDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetCorpEvtSplitDataRow)
            
            ''' <summary>
            ''' Adds a row that already exists, such as one from NewspGetCorpEvtSplitDataRow. The
            ''' row must belong to this table and be detached, because DataRowCollection.Add rejects
            ''' a row that is already in a table or that came from another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddspGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. The parameters are value types for
            ''' every Decimal, Double and Date column, so this overload can't leave those columns
            ''' DBNull; callers needing nulls must build the row themselves and set the values one
            ''' at a time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                        ByVal Remarks As String, _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal ContractNote As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal StockName As String) As spGetCorpEvtSplitDataRow
                Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns values by position: UFV is the sixth value and lands
                ' in the sixth column. Reordering either list would put values in the wrong
                ' columns or fail on type conversion, for example a String landing in a Decimal
                ' column.
                Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
                ' Assigning ItemArray sets all 27 values at once, and each value is converted to
                ' its column's type and checked against that column's MaxLength, so an EventID
                ' longer than 19 characters is refused by the column rather than truncated.
                rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
                Return rowspGetCorpEvtSplitDataRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ''' so the result can be cast to this typed table; its column fields are still empty at
            ''' that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
                ' Without this the clone's typed column fields would stay Nothing, because the
                ' base copy creates new DataColumn objects and never sets the subclass fields.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class during Clone and similar copies, so the copy is this typed
            ''' table and not a plain DataTable; this is what keeps the CType in Clone from failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGetCorpEvtSplitDataDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name already in the collection.
            ''' Used after the columns were created by other means, as in Clone, where InitClass
            ''' must not run again because the columns already exist. A name missing from the
            ''' collection leaves that field Nothing, and its column property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            
            ''' <summary>
            ''' Creates each column with its name and .NET type, adds it to the collection and keeps
            ''' it in its field, so the typed accessors don't need name lookups. The order of the
            ''' Add calls fixes the column positions that AddspGetCorpEvtSplitDataRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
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
                ' ExchgRateSF is the only Double column; every other numeric column is Decimal, so
                ' values passed here are binary floating point and may not round-trip exactly
                ' through Decimal arithmetic.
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
                ' MaxLength is set only on the string columns; a value longer than its limit, such
                ' as a qFundCode of 16 characters against the limit of 15, is rejected when
                ' assigned.
                Me.columnEventID.MaxLength = 19
                Me.columnSplitType.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.MaxLength = 20
                ' Integer.MaxValue is the largest value the property takes, so Remarks has no
                ' practical length limit, unlike the other string columns.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnContractNote.MaxLength = 20
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema and default values; it is not part
            ''' of Rows until passed to AddspGetCorpEvtSplitDataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
                Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create each row, which is why every row in this table
            ''' is a spGetCorpEvtSplitDataRow and the casts in NewspGetCorpEvtSplitDataRow and the
            ''' event handlers hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGetCorpEvtSplitDataRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetCorpEvtSplitDataRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class finish its own notifications first, then forwards the change as
            ''' a typed event carrying the row and its DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event declaration gives the spGetCorpEvtSplitDataRowChangedEvent backing
                ' field, which is Nothing while no handler is attached, so no event arguments are
                ' allocated when nobody listens.
                If (Not (Me.spGetCorpEvtSplitDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; a handler that throws here stops the change,
            ''' since the exception propagates out of the base notification path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetCorpEvtSplitDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged for deletions; the row passed to handlers is already
            ''' marked deleted, so reading its current values fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so an adapter update will not see it as a deletion to send to the data
            ''' source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema for this table through the XmlSchemaProviderAttribute
            ''' pattern. It returns a complex type describing the table as a wrapper, and makes sure
            ''' the full DataSet schema is present in xs exactly once so the type's attributes can
            ''' refer to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProEqtBo is built only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' Allows any number of elements from the XML Schema namespace, from zero to
                ' unbounded, since Decimal.MaxValue stands for unbounded here, which is where an
                ' inline schema would appear.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one element from the diffgram namespace, since MaxOccurs keeps
                ' its default of 1; this element carries the row data. Lax processing validates
                ' content only where a matching schema is known.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader tie the wrapper
                ' type back to this DataSet's namespace and to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a schema whose target namespace is already in xs could clash, so each
                ' existing schema in that namespace is compared with this one before anything is
                ' added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1; each candidate schema is
                        ' written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so bytes left from a longer earlier
                            ' schema can't affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading, since they
                            ' can't match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first unequal pair
                                ' or when s1 runs out. With two 100-byte streams that first differ
                                ' at byte 40, the read of byte 40 leaves Position at 41, the loop
                                ' ends, and 41 is not 100, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means the loop ran to the end of s1, so
                                ' the schema counts as already present and the type is returned
                                ' without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns early from inside the
                        ' loop, finishes the loop or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the namespace matched, or when the namespace was
                ' absent, so the DataSet schema is added before the type is returned.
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
            ''' Each field holds one column created in InitClass, so the typed properties below
            ''' return it without a lookup by name; each stays Nothing until the columns are set up.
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
            ''' Sets TableName before the columns are built, and wraps InitClass in BeginInit and
            ''' EndInit so the table is marked as initializing while its columns are added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexInvEventTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed copy of another table's settings without its columns. It reads
            ''' table.DataSet, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' overrides its DataSet's value, so a table that followed its DataSet's setting
                ' keeps following it instead of freezing that value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, because two CultureInfo objects for
                ' the same culture may not be the same reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized: the base constructor restores the columns from
            ''' the stream, so InitVars only rebinds the fields by name and InitClass is not called,
            ''' which would add every column a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field kept by InitClass or InitVars; it returns
            ''' Nothing if neither has run or if the name was not found in the collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventMainIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventMainID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEventName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EventGrpNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEventGrpName
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
