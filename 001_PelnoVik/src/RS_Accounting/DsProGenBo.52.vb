' Defines two strongly typed tables nested in the DsProGenBo DataSet. One table has a string fund
' code and seven decimal columns, with typed row add, remove, clone and change events, and it can
' describe itself as an XML schema type. The other table keeps many DataColumn fields and
' read-only properties that hand them out. Column fields are bound once when a table is built and
' bound again by name through InitVars after cloning or deserialization, so the typed accessors
' always point at the columns of that particular instance. Rows reach a table only through NewRow,
' which makes a detached typed row, and a later Rows.Add.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable has finished handling the change,
            ''' so handlers see the row already updated and get it as a typed sp_BoHoldingCheckRow,
            ''' not as a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the deletion completes, so handlers can still read
            ''' the row's current values at this point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; reading current values of
            ''' the row at that point is no longer allowed by DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoHoldingCheckRow(ByVal FundCode As String, ByVal BFUnitFaceValue As Decimal, ByVal CurUnitFaceValue As Decimal, ByVal TranUnitFaceValue As Decimal, ByVal BFCost As Decimal, ByVal CurCost As Decimal, ByVal TranCost As Decimal, ByVal Check As Decimal) As sp_BoHoldingCheckRow
                ' NewRow goes through NewRowFromBuilder, so the object really is an
                ' sp_BoHoldingCheckRow and this cast holds; the row is still detached here.
                Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
                Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
                ' ItemArray assigns by ordinal and converts each value to its column type; a
                ' FundCode longer than the 15-character MaxLength set in InitClass makes this
                ' assignment throw, and the row is then never added.
                rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
                ' The row joins the table only here, which fires the changing and changed events;
                ' the row itself is returned so callers can keep working with it.
                Me.Rows.Add(rowsp_BoHoldingCheckRow)
                Return rowsp_BoHoldingCheckRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_BoHoldingCheckDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnBFUnitFaceValue = New Global.System.Data.DataColumn("BFUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFUnitFaceValue)
                Me.columnCurUnitFaceValue = New Global.System.Data.DataColumn("CurUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUnitFaceValue)
                Me.columnTranUnitFaceValue = New Global.System.Data.DataColumn("TranUnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnitFaceValue)
                Me.columnBFCost = New Global.System.Data.DataColumn("BFCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCost)
                Me.columnCurCost = New Global.System.Data.DataColumn("CurCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurCost)
                Me.columnTranCost = New Global.System.Data.DataColumn("TranCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnCheck = New Global.System.Data.DataColumn("Check", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck)
                ' Caps FundCode at 15 characters; DataColumn rejects longer strings at assignment
                ' time, not when the row is added or saved.
                Me.columnFundCode.MaxLength = 15
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
                Return CType(Me.NewRow,sp_BoHoldingCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_BoHoldingCheckRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_BoHoldingCheckRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed; an exception thrown by a handler
                ' propagates out of the call that changed the row, so the change does not go
                ' through.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as the other row events: base handling and the untyped event first,
                ' then the typed event, and only when a handler is attached.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked deleted; as with the changing event, an exception
                ' from a handler stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built only to read its Namespace and its serializable
                ' schema; no data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the XML Schema elements appear
                ' any number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Because FixedValue is set, a document that gives a different namespace value for
                ' this type does not match the schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is what gets added to xs, not the complex type built above;
                ' the type is returned to the caller either way.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A namespace already present in xs may hold the same schema from an earlier call,
                ' so every schema under that target namespace is compared with this one before
                ' anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1; each candidate schema from xs
                        ' is written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied first; otherwise
                            ' bytes left by a longer earlier candidate would stay at the end and
                            ' change the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot be the same schema, so the slower byte loop
                            ' runs only when both streams hold the same number of bytes, e.g. 2048
                            ' and 2048; with 2048 against 2050 the candidate is skipped.
                            If (s1.Length = s2.Length) Then
                                ' Writing left both streams positioned at their ends, so they are
                                ' rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops when s1
                                ' reaches its end or a pair of bytes differs; the loop body is
                                ' empty because ReadByte itself moves both positions forward.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the schema is taken to
                                ' be in xs already, so the type is returned and no second copy is
                                ' added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every way out of the
                        ' Try, including the early Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is missing from xs or no candidate matched, so the
                ' DataSet schema is added once and the type returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Each column field holds one DataColumn of this table and is handed out unchanged by
            ''' the matching read-only ...Column property; a field holds Nothing until it is bound,
            ''' either while the table is built or by InitVars after deserialization.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            Private columnAccSCNetProceed As Global.System.Data.DataColumn
            
            Private columnTranProceed As Global.System.Data.DataColumn
            
            Private columnAccProceed As Global.System.Data.DataColumn
            
            Private columnTranBuyCapital As Global.System.Data.DataColumn
            
            Private columnAccCapital As Global.System.Data.DataColumn
            
            Private columnTranIncome As Global.System.Data.DataColumn
            
            Private columnAccTI As Global.System.Data.DataColumn
            
            Private columnTranGains As Global.System.Data.DataColumn
            
            Private columnAccGain As Global.System.Data.DataColumn
            
            Private columnTranAmortAccre As Global.System.Data.DataColumn
            
            Private columnAccAmortAccre As Global.System.Data.DataColumn
            
            Private columnTranExpenses As Global.System.Data.DataColumn
            
            Private columnAccExpenses As Global.System.Data.DataColumn
            
            Private columnTranFXGnL As Global.System.Data.DataColumn
            
            Private columnAccFXGnL As Global.System.Data.DataColumn
            
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianFeeFC As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            Private columnCrossTrade As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnFCProceed As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are created, and InitClass runs between
                ' BeginInit and EndInit so the table treats the column setup as one initialization
                ' rather than a series of separate schema changes.
                MyBase.New
                Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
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
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture name count as equal and Locale is left alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' MinimumCapacity only pre-sizes the internal row storage; copying it does not
                ' copy any rows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, so
                ' the fields are then bound to them by name through InitVars; without this step
                ' every column property would return Nothing on a deserialized table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached field without a lookup; its value is Nothing if the
                    ' column has not been bound to this instance yet.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Like every column property here, this hands back the DataColumn object
                    ' itself, so any change a caller makes to it, such as to MaxLength or
                    ' AllowDBNull, changes this table's schema.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As Global.System.Data.DataColumn
                Get
                    ' SettleID has its own DataColumn, separate from CustSettleID, so each needs
                    ' its own property.
                    Return Me.columnSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MasterBuyIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMasterBuyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' qFundCode is separate from the FundName column, and each one is reached
                    ' through its own property.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCDSAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCDSAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The DataColumn returned here can be used in DataTable.Select or Compute
                    ' expressions or in DataView sorting by its ColumnName, without hard-coding
                    ' the column name in calling code.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other date properties, this returns only the column definition; row
                    ' values are read through the typed row class and not through this property.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the qCPCode column exactly as stored; callers compare its value
                    ' through the row, not through this object.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the qBankAccNo column; like the other column fields, it is bound
                    ' again by InitVars whenever the table is rebuilt from serialized data.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
