' Defines two strongly typed tables nested in the DsProGenBo DataSet: an eight-column table of
' per-fund values and costs, and a much wider table of transaction rows. Columns are cached in
' private fields so that rows and column properties can reach them without name lookups. InitClass
' creates those columns for a new table, and InitVars re-binds the fields after Clone or
' deserialization. The row-change overrides pass the base DataTable notifications on as typed
' events, but only when a handler is attached. GetTypedTableSchema gives XML serialization a
' schema type for the table and adds the DataSet schema to the caller's set only if that exact
' schema is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base notifications, with the row already cast to
            ''' sp_BoHoldingCheckRow, so handlers need no cast of their own.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still readable, before the deletion takes
            ''' effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row's state has become Deleted, so reading
            ''' current values from it throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's Newsp_BoHoldingCheckRow; DataRowCollection.Add
            ''' throws if the row belongs to another table or is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row from the eight values and adds it in one call; use the other overload
            ''' when only some columns should be set before the add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoHoldingCheckRow( _
                        ByVal FundCode As String,  _
                        ByVal BFUnitFaceValue As Decimal,  _
                        ByVal CurUnitFaceValue As Decimal,  _
                        ByVal TranUnitFaceValue As Decimal,  _
                        ByVal BFCost As Decimal,  _
                        ByVal CurCost As Decimal,  _
                        ByVal TranCost As Decimal,  _
                        ByVal Check As Decimal) As sp_BoHoldingCheckRow
                ' NewRow builds the row through NewRowFromBuilder, so this cast to the typed row
                ' cannot fail.
                Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
                ' The array is assigned to columns by position, so its order must match the order
                ' InitClass adds them. Seven of the arguments are Decimal, so swapping two of
                ' them, such as passing CurCost where BFCost belongs, compiles and silently stores
                ' each value in the other's column.
                Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
                ' ItemArray converts each value to its column's type, and it rejects a FundCode
                ' longer than the 15 characters set in InitClass with an exception before the row
                ' is added.
                rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
                ' The row stays detached until this Add, which is what fires the RowChanging and
                ' RowChanged notifications and so the typed events.
                Me.Rows.Add(rowsp_BoHoldingCheckRow)
                Return rowsp_BoHoldingCheckRow
            End Function
            
            ''' <summary>
            ''' Copies the schema but no rows; the base Clone makes its instance through
            ''' CreateInstance, which is why the cast to this type holds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
                ' The base Clone copies the columns but not these cached fields, so without this
                ' call every column field of the copy would stay Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy produce this typed table rather than a plain
                ' DataTable.
                Return New sp_BoHoldingCheckDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the fields to columns that already exist, found by name. The names must match
            ''' those in InitClass exactly, because the collection's string indexer returns Nothing
            ''' for an unknown name and the field would then stay empty without any error.
            ''' </summary>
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
            
            ''' <summary>
            ''' Builds the schema for a freshly constructed table; the add order here sets each
            ''' column's position, which Addsp_BoHoldingCheckRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each value serialize as a child element rather than an
                ' attribute when the table is written as XML.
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
                ' The only constraint set on this table: FundCode accepts at most 15 characters,
                ' and the Decimal columns get no limits, defaults or null rules here.
                Me.columnFundCode.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with default values; fill its fields, then pass it to
            ''' Addsp_BoHoldingCheckRow(row), or it never joins the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
                Return CType(Me.NewRow,sp_BoHoldingCheckRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow, so every row this table creates is an sp_BoHoldingCheckRow, as the
            ''' casts elsewhere assume.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_BoHoldingCheckRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it when it needs to
            ''' create typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_BoHoldingCheckRow)
            End Function
            
            ''' <summary>
            ''' The base method runs first, so the plain RowChanged handlers fire before the typed
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The ...Event name is the backing delegate field Visual Basic creates for the
                ' event; testing it skips building the event arguments when nobody is listening.
                If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for the change-in-progress notification: the base handlers first,
                ' then the typed event, and only if one is attached.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same relay for deletion: the base handlers run first, and the typed args then
                ' carry the row in its Deleted state with the original action.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The deletion is still pending here, so a typed handler can read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ''' deletion remains for a data adapter to send; use the row's Delete method when the
            ''' removal must be saved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table for XML serialization as a complex type whose content is one
            ''' optional, unbounded, laxly validated element group in the XML Schema namespace
            ''' followed by one required diffgram element. Two fixed attributes name the DataSet
            ''' namespace and the table type. As a side effect, the DataSet's own schema is added to
            ''' xs unless a byte-identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make any number of inline schema
                ' elements valid, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values mean a reader sees the same namespace and table type name
                ' on every instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate can only exist if the set already holds a schema for this target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' XmlSchema has no value equality, so both schemas are written out and
                        ' compared as bytes; s1 holds the DataSet schema for the whole loop.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied before that
                            ' candidate's schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so those
                            ' candidates are skipped without reading them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each ReadByte moves one position forward, and the loop stops at
                                ' the first mismatch or at the end. With 10-byte streams that
                                ' first differ at byte 7, it ends with s1.Position = 7, so that
                                ' candidate is rejected. If all 10 bytes match, it ends at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the schema
                                ' is already in the set, and returning here keeps xs.Add from
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early Return as well as on
                        ' normal exit or an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new or no stored schema matches byte for byte; in
                ' the latter case this schema is added beside the one that differs.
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
            ''' Each column field is handed out unchanged by the matching read-only ...Column
            ''' property below, and it remains Nothing until it is assigned.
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
            
            ''' <summary>
            ''' A new, empty table: the name is set first, then the columns are built between
            ''' BeginInit and EndInit, so DataTable defers its initialization work until the whole
            ''' schema is in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the key the DataSet and XML serialization use for this table, so it
                ' must stay in step with the name used elsewhere for the same table.
                Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows. It reads
            ''' table.DataSet, so the source table must belong to a DataSet or a
            ''' NullReferenceException follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet's value, so settings that match the DataSet are not set explicitly
                ' on the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, the culture name, rather than as
                ' objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The deserialization constructor: the base rebuilds the table's contents from info,
            ''' and InitClass, which the public constructor uses, is not called here; InitVars is
            ''' what runs next.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the cached column object, for example to index a row or identify the column
            ''' to binding code, without a lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Like every ...Column property here, this returns the field as it stands, so it
            ''' yields Nothing before the table's initialization has run.
            ''' </summary>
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
            
            ''' <summary>
            ''' Returns the same DataColumn instance the table holds, so reference comparisons
            ''' against MyBase.Columns entries succeed.
            ''' </summary>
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
            ''' Read-only: callers get the column but cannot replace the cached field, which only
            ''' the table's own initialization sets.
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
            
            ''' <summary>
            ''' Same pattern as the properties above: a plain field read with no lookup or
            ''' validation.
            ''' </summary>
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
            ''' The last property in this group; like the others, it returns whatever the matching
            ''' field holds at the time of the call.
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
