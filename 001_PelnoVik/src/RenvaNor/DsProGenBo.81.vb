' Defines typed ADO.NET tables nested in the DsProGenBo dataset. One table holds a string code
' plus seven decimal columns; the other holds many columns describing unsettled transaction rows.
' Each table keeps private DataColumn fields that must point at the table's real columns:
' InitClass creates and binds them when a table is first built, and InitVars binds them by name
' after cloning or deserialization. The typed add methods and column properties depend on those
' fields. Rows are created through NewRow, which the overrides route to the typed row class, and
' row events are forwarded as typed events after the base table has handled them. The shared
' GetTypedTableSchema gives XML serialization a schema type and registers the dataset's schema in
' the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' Typed events let handlers receive an sp_BoHoldingCheckRow without casting from
            ''' DataRow. They fire from the OnRow overrides below, each time after the base
            ''' DataTable has raised its own untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoHoldingCheckRow(ByVal FundCode As String, ByVal BFUnitFaceValue As Decimal, ByVal CurUnitFaceValue As Decimal, ByVal TranUnitFaceValue As Decimal, ByVal BFCost As Decimal, ByVal CurCost As Decimal, ByVal TranCost As Decimal, ByVal Check As Decimal) As sp_BoHoldingCheckRow
                Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
                ' ItemArray assigns by position, so this order must match the order in which
                ' InitClass adds the columns, with FundCode first and Check last. Swapping BFCost
                ' and CurCost here would silently store each value in the other's column, and
                ' reordering InitClass means reordering this array too.
                Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
                ' Values are assigned before the row joins Rows, so a value that a column rejects
                ' throws here and the table is left unchanged.
                rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BoHoldingCheckRow)
                Return rowsp_BoHoldingCheckRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates the copy through CreateInstance and copies the column
                ' schema but not the rows, so the copy already has columns whose fields are not
                ' yet bound.
                Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
                ' Binds the clone's column fields by name to the clone's own columns. Without this
                ' step the typed accessors on the clone would not refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what makes the base Clone and Copy produce an
                ' sp_BoHoldingCheckDataTable, so the cast in Clone succeeds.
                Return New sp_BoHoldingCheckDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                Me.columnFundCode = New DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnBFUnitFaceValue = New DataColumn("BFUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFUnitFaceValue)
                Me.columnCurUnitFaceValue = New DataColumn("CurUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUnitFaceValue)
                Me.columnTranUnitFaceValue = New DataColumn("TranUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnitFaceValue)
                Me.columnBFCost = New DataColumn("BFCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCost)
                Me.columnCurCost = New DataColumn("CurCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurCost)
                Me.columnTranCost = New DataColumn("TranCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnCheck = New DataColumn("Check", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck)
                ' FundCode values longer than 15 characters are rejected on assignment. A
                ' 16-character code passed to Addsp_BoHoldingCheckRow therefore throws while
                ' ItemArray is set, before the row is added.
                Me.columnFundCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
                ' NewRow builds a detached row through NewRowFromBuilder, so this cast always
                ' holds. The row is not part of Rows until it is added.
                Return CType(Me.NewRow,sp_BoHoldingCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it needs, including rows created while
                ' loading data, so each row in this table is an sp_BoHoldingCheckRow.
                Return New sp_BoHoldingCheckRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the same row class that NewRowFromBuilder creates, so the base table's
                ' typed row handling agrees with the rows it actually holds.
                Return GetType(sp_BoHoldingCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The hidden event backing field is Nothing while no handler is attached. The
                ' check avoids building a typed argument object when nobody is listening.
                If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so a handler can tell, for example, an
                    ' Add from a Change for the same row.
                    RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                    ' By the time this fires the row is in the Deleted state. Handlers get the
                    ' typed row, but reading its current values throws; only its original version
                    ' can still be read.
                    RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row state changes, so handlers here can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                ' Rows.Remove takes the row out completely instead of marking it deleted. No
                ' Deleted row is left for a data adapter to send as a database delete; row.Delete
                ' keeps that row for an update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' unbounded. The second wildcard leaves MaxOccurs at its default of one, so with
                ' MinOccurs 1 it expects exactly one element.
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
                ' A fresh DsProGenBo supplies the namespace, so the fixed attribute always carries
                ' the dataset's declared namespace no matter which instance is being serialized.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is produced here once and then either matched against what xs
                ' already holds or added to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is only needed when xs already holds schemas for the same
                ' target namespace. Otherwise the schema is added straight away after this block.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. Each registered candidate is
                        ' written to s2 after s2 is emptied, so both streams hold comparable
                        ' serialized text.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            ' For example, a 4,000-byte candidate is passed over against a
                            ' 4,012-byte dataset schema.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because Write left them at the end of
                                ' each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while s1 has bytes left and each pair
                                ' of bytes agrees. The body is empty because ReadByte already
                                ' advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its end, the candidate counts as
                                ' the same schema. The type is returned without adding anything,
                                ' so xs does not get a second copy of the dataset schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed whichever way the method leaves.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema was accepted as equal, or none existed for the
                ' namespace. The dataset schema is added before the type is returned.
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
            ''' Each field below holds one column of this table. A field stays Nothing until
            ''' InitClass creates the columns or InitVars binds them by name, and the Column
            ''' properties return the fields exactly as stored.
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
                MyBase.New
                ' This name is how the table is found in the dataset's Tables collection and how
                ' it is named in XML output.
                Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
                ' BeginInit and EndInit put the table into initialization mode while InitClass
                ' builds it and take it out again once setup is done.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from another table but not its columns or rows, so
                ' the column fields stay Nothing until columns exist and InitVars binds them.
                MyBase.New
                Me.TableName = table.TableName
                ' The table must belong to a DataSet, because table.DataSet is read without a
                ' Nothing check. Each setting is copied only where the source differs from its
                ' dataset; otherwise it is left unset and this table inherits it from whichever
                ' dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text. For example, en-US on the table
                ' against en-GB on its dataset makes this table use en-US.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever the dataset's values are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the columns from info, and InitVars
                ' then binds the fields to them. InitClass is not called on this path; it would
                ' try to add columns whose names already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    ' Returns the field without looking anything up. On a table made by the Friend
                    ' constructor the value is Nothing until columns are present and bound.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    ' A DataColumn returned by these properties can index a row directly, as in
                    ' row(table.TradeDateColumn), which avoids a lookup by name on every access.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Like the other Column properties, this one is read-only, so only code inside
                    ' the class, such as InitVars, can change which column the field refers to.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
