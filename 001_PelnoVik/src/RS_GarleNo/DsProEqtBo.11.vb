' Defines two strongly typed tables nested in the DsProEqtBo DataSet. The spGetCorpEvtSplitData
' table builds its 27 columns in InitClass, creates rows of its own row class through
' NewRowFromBuilder, and adds rows either as built objects or from one value per column. After
' Clone or deserialization, InitVars rebinds the cached column fields by name. Row events are
' forwarded as typed events. GetTypedTableSchema describes the table to XML serialization and
' makes sure the DataSet's schema is present in the caller's schema set. The LorvoVexInvEventTrn
' table shows its column fields, its constructors and read-only accessors over those columns.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class spGetCorpEvtSplitDataDataTable
            Inherits TypedTableBase(Of spGetCorpEvtSplitDataRow)
            
            ''' <summary>
            ''' Appends a row that has already been built, for example one from
            ''' NewspGetCorpEvtSplitDataRow. Rows.Add throws if the row already belongs to this
            ''' table or to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one value per column and appends it. The parameter order must
            ''' match the column order set up in InitClass, because the values are assigned by
            ''' position and not by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, which returns a spGetCorpEvtSplitDataRow,
                ' so this cast succeeds.
                Dim rowspGetCorpEvtSplitDataRow As spGetCorpEvtSplitDataRow = CType(Me.NewRow,spGetCorpEvtSplitDataRow)
                ' Array positions map to column ordinals: index 0 is EventID, 13 is the Double
                ' ExchgRateSF, 23 to 25 are the three dates and 26 is StockName. If columns are
                ' reordered in InitClass without changing this array, values land in the wrong
                ' columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {EventID, SplitType, qFundCode, qStockCode, qCPCode, UFV, SCGrossProceed, SCNetProceed, SCTaxDiv, SCTEDiv, SCTaxAmt, SCOthCharges, SCIncPur, ExchgRateSF, FCTaxDiv, FCTEDiv, FCTaxAmt, FCOthCharges, FCIncPur, Remarks, CostSC, CostFC, ContractNote, TradeDate, AccDate, PayDate, StockName}
                ' Setting ItemArray converts each value to its column's type and checks MaxLength.
                ' For example, an EventID of 20 characters exceeds the limit of 19 and throws, so
                ' the row is never added.
                rowspGetCorpEvtSplitDataRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, which the
                ' overrides below forward as typed events.
                Me.Rows.Add(rowspGetCorpEvtSplitDataRow)
                Return rowspGetCorpEvtSplitDataRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into new DataColumn objects, so the copy's cached
            ''' column fields must be rebound by name. Without InitVars, the copy's typed accessors
            ''' would point at columns that are not in its Columns collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spGetCorpEvtSplitDataDataTable = CType(MyBase.Clone,spGetCorpEvtSplitDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs an empty instance of the same type,
            ''' as in Clone. This keeps copies typed instead of turning them into a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGetCorpEvtSplitDataDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing Columns collection and caches the
            ''' reference. It is used where the columns already exist, such as after Clone or
            ''' deserialization. A name that is not found yields Nothing and leaves that field unset
            ''' instead of throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates all 27 columns in the exact order the value array in
            ''' AddspGetCorpEvtSplitDataRow expects. No key, uniqueness or AllowDBNull setting is
            ''' made here, so duplicate rows and null values are accepted. MappingType.Element makes
            ''' each column serialize as a child element in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnEventID = New DataColumn("EventID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventID)
                Me.columnSplitType = New DataColumn("SplitType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSplitType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnUFV = New DataColumn("UFV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUFV)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnSCTaxDiv = New DataColumn("SCTaxDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCTaxDiv)
                Me.columnSCTEDiv = New DataColumn("SCTEDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCTEDiv)
                Me.columnSCTaxAmt = New DataColumn("SCTaxAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCTaxAmt)
                Me.columnSCOthCharges = New DataColumn("SCOthCharges", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCOthCharges)
                Me.columnSCIncPur = New DataColumn("SCIncPur", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCIncPur)
                ' ExchgRateSF is the only Double column. Every other numeric column is Decimal,
                ' which matches the parameter types of the add method.
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnFCTaxDiv = New DataColumn("FCTaxDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCTaxDiv)
                Me.columnFCTEDiv = New DataColumn("FCTEDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCTEDiv)
                Me.columnFCTaxAmt = New DataColumn("FCTaxAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCTaxAmt)
                Me.columnFCOthCharges = New DataColumn("FCOthCharges", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCOthCharges)
                Me.columnFCIncPur = New DataColumn("FCIncPur", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCIncPur)
                Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' MaxLength applies only to the string columns and limits their character count.
                ' Setting a longer value throws instead of truncating.
                Me.columnEventID.MaxLength = 19
                Me.columnSplitType.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.MaxLength = 20
                ' Integer.MaxValue puts no practical length limit on Remarks.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnContractNote.MaxLength = 20
                Me.columnStockName.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has this table's schema but is not yet in Rows. The
            ''' caller fills it and then passes it to AddspGetCorpEvtSplitDataRow(row).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetCorpEvtSplitDataRow() As spGetCorpEvtSplitDataRow
                Return CType(Me.NewRow,spGetCorpEvtSplitDataRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this hook. Returning the typed row class here is what makes
            ''' the CType casts in the row factories valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetCorpEvtSplitDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so arrays of rows it creates have the
            ''' typed element type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGetCorpEvtSplitDataRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' typed subscribers do. The typed event and its argument object are created only when
            ''' at least one handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetCorpEvtSplitDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanged(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a proposed change or addition is applied to the row. The typed argument
            ''' carries the same row and action as the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetCorpEvtSplitDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowChanging(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row's state is Deleted, so handlers that read its current column
            ''' values get DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleted(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion is applied, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetCorpEvtSplitDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetCorpEvtSplitDataRowDeleting(Me, New spGetCorpEvtSplitDataRowChangeEvent(CType(e.Row,spGetCorpEvtSplitDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted as
            ''' Row.Delete does. As a result, no pending delete remains for a data adapter to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetCorpEvtSplitDataRow(ByVal row As spGetCorpEvtSplitDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this provider to get a complex type for the table. The type
            ''' is an optional, unbounded run of elements from the XML Schema namespace, then one
            ''' required element from the diffgram namespace, plus fixed attributes giving the
            ''' DataSet namespace and the table type name. As a side effect, it adds the DataSet's
            ''' schema to xs unless an equal one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProEqtBo supplies the namespace and the serializable schema. Only its
                ' metadata is used, never its data.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetCorpEvtSplitDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Schemas are compared by their written bytes rather than by object identity,
                ' because xs may hold separately loaded copies of the same schema.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison happens only when xs already has schemas under the same
                ' target namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 is written once and then reused against every candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared before each candidate so that bytes from an earlier
                            ' schema cannot affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without walking their
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition itself reads one
                                ' byte from each stream per pass. The loop stops when s1's
                                ' position reaches its length or when two bytes differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the walk ends with s1 at its end, the schema counts as
                                ' already present. The type is returned without adding a duplicate
                                ' to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, whether that is the
                        ' early Return, a normal fall-through or an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema in xs has the target namespace or no candidate
                ' passed the comparison. Adding the schema lets the returned type's attributes
                ' resolve against it.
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
            ''' Each field caches the DataColumn that the matching read-only ...Column property
            ''' returns, so callers avoid a by-name lookup in Columns.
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
            
            ''' <summary>
            ''' Sets the table name before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so that initialization-dependent work on the table is deferred until every
            ''' column is in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexInvEventTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' DataSet's, so matching values keep being inherited from the DataSet. table.DataSet
            ''' must not be Nothing, because each comparison reads from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. Two distinct CultureInfo objects
                ' for the same culture name therefore count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization path. The base constructor restores columns and rows
            ''' from info, so InitVars only rebinds the cached fields and no columns are created
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column without a lookup. The result is Nothing if the field was
            ''' never bound to a column of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventMainIDColumn() As DataColumn
                Get
                    Return Me.columnqEventMainID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventGroupIDColumn() As DataColumn
                Get
                    Return Me.columnqEventGroupID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTypeColumn() As DataColumn
                Get
                    Return Me.columnqEventType
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this returns the same DataColumn instance on every call
            ''' for as long as the field's binding is unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EventNameColumn() As DataColumn
                Get
                    Return Me.columnEventName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EventGrpNameColumn() As DataColumn
                Get
                    Return Me.columnEventGrpName
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
