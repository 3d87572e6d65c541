' Defines two strongly typed DataTables nested in the DsProGenBo DataSet:
' sp_BoHoldingCheckDataTable, with a FundCode string and seven decimal columns, and
' pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable, with many transaction columns. Typed rows come
' from NewRow, which the base routes through NewRowFromBuilder. Column fields are filled by
' InitClass when a table is built, or by InitVars, by name, after Clone or deserialization, and
' the typed properties read those fields. The row-event overrides turn base notifications into
' typed events. GetTypedTableSchema gives XML serialization a schema and adds the DataSet schema
' to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_BoHoldingCheckDataTable
        Inherits TypedTableBase(Of sp_BoHoldingCheckRow)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handling, with the row already cast to
        ''' sp_BoHoldingCheckRow and the DataRowAction that caused the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, so handlers see the row before the base table completes its
        ''' deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, once the deletion has been applied to the row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from Newsp_BoHoldingCheckRow on this same table;
        ''' DataRowCollection.Add throws if the row already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, and returns it so the caller can keep a
        ''' reference to the row now held by the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_BoHoldingCheckRow(ByVal FundCode As String, ByVal BFUnitFaceValue As Decimal, ByVal CurUnitFaceValue As Decimal, ByVal TranUnitFaceValue As Decimal, ByVal BFCost As Decimal, ByVal CurCost As Decimal, ByVal TranCost As Decimal, ByVal Check As Decimal) As sp_BoHoldingCheckRow
            Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
            ' Values are matched to columns by position, so this order must stay the same as the
            ' order InitClass adds the columns. For example, Addsp_BoHoldingCheckRow("F1", 10, 12,
            ' 2, 100, 120, 20, 0) stores FundCode "F1", BFUnitFaceValue 10, CurUnitFaceValue 12
            ' and TranUnitFaceValue 2, then the three cost values and Check 0.
            Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
            ' ItemArray sets every column in one assignment, and the array length must equal the
            ' column count. Because the decimal parameters are not nullable, this overload cannot
            ' leave a decimal column null.
            rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with the Add action, so the typed
            ' events fire before the row is returned.
            Me.Rows.Add(rowsp_BoHoldingCheckRow)
            Return rowsp_BoHoldingCheckRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The cast holds because the base clone builds its copy through CreateInstance, which
            ' returns this typed class.
            Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
            ' Rebinds the column fields to the clone's own columns by name. Without this step the
            ' typed accessors on the clone would not refer to its columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this whenever it needs an empty table of the same type, for
            ' example while cloning.
            Return New sp_BoHoldingCheckDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in the existing collection. DataColumnCollection
            ' returns Nothing for an unknown name, so renaming a column in InitClass without
            ' updating it here leaves that field Nothing.
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnBFUnitFaceValue = MyBase.Columns("BFUnitFaceValue")
            Me.columnCurUnitFaceValue = MyBase.Columns("CurUnitFaceValue")
            Me.columnTranUnitFaceValue = MyBase.Columns("TranUnitFaceValue")
            Me.columnBFCost = MyBase.Columns("BFCost")
            Me.columnCurCost = MyBase.Columns("CurCost")
            Me.columnTranCost = MyBase.Columns("TranCost")
            Me.columnCheck = MyBase.Columns("Check")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Adds the columns in a fixed order. The positional ItemArray in
            ' Addsp_BoHoldingCheckRow depends on this order, so reordering these lines changes
            ' which value lands in which column.
            Me.columnFundCode = New DataColumn("FundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            Me.columnBFUnitFaceValue = New DataColumn("BFUnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFUnitFaceValue)
            Me.columnCurUnitFaceValue = New DataColumn("CurUnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurUnitFaceValue)
            Me.columnTranUnitFaceValue = New DataColumn("TranUnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnitFaceValue)
            Me.columnBFCost = New DataColumn("BFCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFCost)
            Me.columnCurCost = New DataColumn("CurCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurCost)
            Me.columnTranCost = New DataColumn("TranCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCost)
            Me.columnCheck = New DataColumn("Check", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck)
            ' Only FundCode has a length limit, and a string longer than 15 characters is
            ' rejected. A 16-character fund code therefore fails, while the decimal columns have
            ' no limit here.
            Me.columnFundCode.MaxLength = 15
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
            ' The cast cannot fail because NewRow creates rows through NewRowFromBuilder. The
            ' returned row is detached, and it joins the table only when passed to
            ' Addsp_BoHoldingCheckRow.
            Return CType(Me.NewRow,sp_BoHoldingCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this hook, and it is what makes every new row of this table an
            ' sp_BoHoldingCheckRow.
            Return New sp_BoHoldingCheckRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so base code that builds row arrays
            ' uses the typed class.
            Return GetType(sp_BoHoldingCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so ordinary RowChanged handlers run before the typed
            ' event is raised.
            MyBase.OnRowChanged(e)
            ' Checks the hidden delegate field behind the event, so no event-args object is
            ' allocated when nobody has subscribed.
            If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: the base notification first, then the typed RowChanging
            ' event with the cast row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Runs after the deletion, so the row passed on is already in its deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before the deletion is applied, so handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
            ' Rows.Remove detaches the row instead of marking it Deleted, so a later DataAdapter
            ' update has no pending delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSerializer calls this shared method through the XmlSchemaProvider attribute. It
        ''' returns a complex type that describes the table as any XML Schema content followed by a
        ''' DiffGram, and it makes sure the DataSet schema is in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' The new DataSet is used only to supply its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            ' This wildcard allows zero to unlimited elements from the XML Schema namespace, with
            ' lax validation. Decimal.MaxValue is how XmlSchemaParticle represents an unbounded
            ' maxOccurs.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            ' This wildcard requires at least one element in the DiffGram namespace, which is
            ' where the table data itself is carried.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            ' Fixed attribute values record the DataSet namespace and the table type name, so a
            ' reader can tie the XML back to this class.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate can exist only if xs already holds schemas for the same target
            ' namespace. Otherwise the comparison is skipped and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1 and then compared with each
                    ' candidate already in the set.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate, so bytes
                        ' from an earlier, longer schema cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rules out most mismatches cheaply. For example,
                        ' a 1200-byte s1 against a 1198-byte candidate moves on without reading
                        ' either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte differs.
                            ' If byte 40 differs, s1 stops at position 41 of 1200, which is short
                            ' of its length, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already registered and the method returns without adding a
                            ' second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the loop returns early,
                    ' finishes without a match or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte, so the
            ' DataSet schema is added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
        Inherits TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
        
        ''' <summary>
        ''' Each column field caches the DataColumn of the same name. The matching read-only
        ''' property returns it directly without a name lookup, and the field is Nothing until
        ''' assigned.
        ''' </summary>
        Private columnqEventTrxID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnSettleID As DataColumn
        
        Private columnSettleGroup As DataColumn
        
        Private columnMasterBuyID As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCDSAcc As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnRevDate As DataColumn
        
        Private columnqAssetAccType As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnTranPrice As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnPaymentEntity As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnContractNote As DataColumn
        
        Private columnExchgRateSF As DataColumn
        
        Private columnTranYTM As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCummFV As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnCummCost As DataColumn
        
        Private columnSCGrossProceed As DataColumn
        
        Private columnTranSCControl As DataColumn
        
        Private columnAccSCControl As DataColumn
        
        Private columnSCNetProceed As DataColumn
        
        Private columnAccSCNetProceed As DataColumn
        
        Private columnTranProceed As DataColumn
        
        Private columnAccProceed As DataColumn
        
        Private columnTranBuyCapital As DataColumn
        
        Private columnAccCapital As DataColumn
        
        Private columnTranIncome As DataColumn
        
        Private columnAccTI As DataColumn
        
        Private columnTranGains As DataColumn
        
        Private columnAccGain As DataColumn
        
        Private columnTranAmortAccre As DataColumn
        
        Private columnAccAmortAccre As DataColumn
        
        Private columnTranExpenses As DataColumn
        
        Private columnAccExpenses As DataColumn
        
        Private columnTranFXGnL As DataColumn
        
        Private columnAccFXGnL As DataColumn
        
        Private columnBrokerageFee As DataColumn
        
        Private columnClearingFee As DataColumn
        
        Private columnStampDuty As DataColumn
        
        Private columnCustodianFeeCC As DataColumn
        
        Private columnCustodianFeeFC As DataColumn
        
        Private columnCustodianCode As DataColumn
        
        Private columnCustDebitGL As DataColumn
        
        Private columnCustCreditGL As DataColumn
        
        Private columnCustSettleID As DataColumn
        
        Private columnCustCurrency As DataColumn
        
        Private columnSettFlag As DataColumn
        
        Private columnReversalFlag As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnProcessDate As DataColumn
        
        Private columnCrossTrade As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnUTFlag As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnFCProceed As DataColumn
        
        Private columnCapProcDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built, so the table is already named
            ' while InitClass runs.
            MyBase.New
            Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
            ' BeginInit and EndInit wrap the column setup in InitClass, so the table is treated as
            ' still initializing until EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings, not columns or rows. The source table must belong
            ' to a DataSet, because its DataSet is read without a null check.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only when it differs from the owning DataSet's value. Otherwise
            ' this table keeps following its DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, and the locale is copied only when it
            ' differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when it differs from the
            ' DataSet's, so a namespace the table merely inherits stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base restores the columns and rows from the serialized data, so no new columns
            ' are built here.
            MyBase.New(info, context)
            ' InitVars binds the column fields to the restored columns by name, because this
            ' constructor does not run InitClass.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like every Column property here, this returns the cached field, so it is Nothing if the
        ''' field was never assigned. Code that builds expressions or lookups against a column
        ''' should go through these properties rather than repeat column-name strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDateColumn and the date columns after it give typed access to the column objects
        ''' only. Row values are read through the row class, not through these properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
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
        Public ReadOnly Property RevDateColumn() As DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' The last property shown follows the same pattern: it returns the field for the
        ''' qBankAccNo column without checking whether it has been set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
