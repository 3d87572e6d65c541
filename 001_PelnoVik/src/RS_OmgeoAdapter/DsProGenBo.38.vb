' Supplies two strongly typed tables nested in the DsProGenBo DataSet. The first,
' pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable, creates typed rows, forwards the
' DataTable's row-change notifications as typed events and publishes an XML schema type. The
' second, pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable, declares one DataColumn field per
' result column, its constructors, read-only column accessors and typed events. Row creation runs
' from DataTable.NewRow into NewRowFromBuilder, so rows built that way are the typed row class
' that the event overrides later cast to. Each notification override runs the base handler first,
' then raises its typed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging with the row cast to the typed row class and the base
            ''' event's action passed through, so subscribers need no cast of their own.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base DataTable has finished its own RowChanged
            ''' handling; the handler gets the same row and DataRowAction as the untyped event, only
            ''' typed.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row's state becomes Deleted, carrying the
            ''' typed row.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base deletion notification has run; the row passed
            ''' is the typed row.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Gives callers a blank typed row shaped by this table's columns; like NewRow, it does
            ''' not add the row, so Rows.Add is still needed before the row belongs to the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                ' The cast holds because NewRow obtains its row from the NewRowFromBuilder
                ' override below, which always constructs the typed class.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            ''' <summary>
            ''' Factory hook the DataTable base calls whenever it builds a row for this table;
            ''' returning the typed class here is what makes every typed cast in this class succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' Keep in step with NewRowFromBuilder: both must name the one row class, or the base
            ''' would describe rows it does not build.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            End Function
            
            ''' <summary>
            ''' MyBase runs first, so untyped RowChanged subscribers on the base DataTable see the
            ''' change before the typed subscribers do.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangedEvent is the hidden
                ' delegate field Visual Basic creates for the event; testing it skips building the
                ' event-args object when nobody is subscribed, since RaiseEvent alone would then
                ' do nothing anyway.
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangedEvent) Is Nothing) Then
                    ' CType throws InvalidCastException if e.Row is not the typed row class; rows
                    ' built through NewRowFromBuilder always are. e.Action is passed unchanged,
                    ' e.g. Add after Rows.Add, or Change after an edit is ended.
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: base RowChanging handlers run first, then the typed
            ''' Changing event receives the typed row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanging(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Base RowDeleted handlers run before the typed Deleted event is raised.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs the base RowDeleting notification, then raises the typed Deleting event while
            ''' the row has not yet been marked Deleted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting(Me, New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of Rows at once instead of marking it Deleted, so no pending
            ''' deletion is left for a later update to send; use Delete on the row when a deletion
            ''' must be recorded. The row must belong to this table, or Rows.Remove throws
            ''' ArgumentException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization: builds a complex type whose content is an XML
            ''' Schema wildcard followed by a diffgram wildcard, tags it with the DataSet namespace
            ''' and this table's type name, and registers the DsProGenBo schema in xs when no
            ''' matching copy is found.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The sequence built next becomes this type's particle, and its items keep the
                ' order they are added in.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo instance only supplies the namespace and the schema; its
                ' tables and rows are never read.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' First wildcard accepts elements from the XML Schema namespace.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how MaxOccurs expresses an unbounded count, so together with
                ' MinOccurs 0 the first wildcard allows zero or more elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' Second wildcard accepts elements from the diffgram namespace.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element; Lax processing on both wildcards validates only content whose
                ' schema is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value lets the attribute take only the DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed to the class name as written; a rename of the class must be matched here.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence sets the order: XML Schema content comes before the diffgram
                ' element.
                type.Particle = sequence
                ' The DataSet's schema; its TargetNamespace selects which schemas already in xs
                ' are compared against it.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing under that namespace, the comparison is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialised once into s1; each candidate is
                        ' serialised into s2 and compared with it as bytes.
                        dsSchema.Write(s1)
                        ' Only schemas under the same target namespace are candidates; others in
                        ' xs are ignored.
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncates s2 so bytes from the previous candidate cannot remain;
                            ' without it, a 900-byte candidate written after a 1,200-byte one
                            ' could leave s2 reporting 1,200 bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule a candidate out without reading any bytes,
                            ' e.g. s1 of 4,096 bytes against s2 of 4,100.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written and sit at their ends, so they
                                ' are rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty: the condition itself reads one byte from
                                ' each stream per pass and stops at s1's end or at the first
                                ' unequal pair.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The candidate counts as already present when the loop leaves s1
                                ' at its end; the method then returns without adding a second copy
                                ' to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit, including the early Return inside
                        ' the loop, so both buffers are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched; this registers the
                ' DataSet schema with the caller's set.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths; only whether xs gained the
                ' schema differs.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Each private field holds one DataColumn of the table and is handed out unchanged by
            ''' its read-only property, so a property returns Nothing while its field is unset.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' qStockCode1 and the other fields ending in 1 (qProductType1, qIntSector1,
            ''' KeyInDate1, KeyInBy1, qEqtLink1, Board1, MaturityDate1) are separate columns from
            ''' their unsuffixed namesakes; map each on its own.
            ''' </summary>
            Private columnqStockCode1 As DataColumn
            
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnqProductType1 As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnqIntSector1 As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnKeyInDate1 As DataColumn
            
            Private columnKeyInBy1 As DataColumn
            
            Private columnRebatableFlag As DataColumn
            
            Private columnRebateFeeRate As DataColumn
            
            Private columnIDSource As DataColumn
            
            Private columnqEqtLink1 As DataColumn
            
            Private columnPaidUpCapital As DataColumn
            
            Private columnUnitTrust As DataColumn
            
            Private columnqStockType As DataColumn
            
            Private columnBoard1 As DataColumn
            
            Private columnTranCall As DataColumn
            
            Private columnExchange As DataColumn
            
            Private columnOtherCode1 As DataColumn
            
            Private columnOtherCode2 As DataColumn
            
            Private columnForeignStock As DataColumn
            
            Private columnExercisePrice As DataColumn
            
            Private columnExerciseDate As DataColumn
            
            Private columnParVal As DataColumn
            
            Private columnMaturityDate1 As DataColumn
            
            Private columnEqtCustAddDesc As DataColumn
            
            ''' <summary>
            ''' Builds an empty table ready for use: the name is set first, then column setup runs
            ''' between BeginInit and EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstGetEqtHoldingSelect"
                ' BeginInit defers the table's processing of setup changes until EndInit, so
                ' whatever InitClass configures takes effect together; leaving out EndInit would
                ' leave the table in its initializing state.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Carries settings of an existing table into this class without copying its columns or
            ''' rows; table must belong to a DataSet, because three of its settings are compared
            ''' with that DataSet's.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet; otherwise this table keeps the value it would inherit
                ' once placed in a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, e.g. a table on "en-GB" in a
                ' DataSet on "en-US" passes en-GB on, while equal names copy nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Unlike the three settings above, Prefix and MinimumCapacity are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor, used when the table is restored from serialized data.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Runs only after MyBase.New has restored the table from info, so it sees the
                ' deserialized state.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Accessors like this let callers reach a column without a name string, e.g.
            ''' row(table.qMasterFlagColumn), and they return the stored field as is.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Each property name is its field name without the column prefix, followed by Column;
            ''' renaming a field means renaming its property in step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, declared with a delegate type that
            ''' receives the typed row instead of a plain DataRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted events use the same delegate type as the Changing and
            ''' Changed events above, so one handler signature serves all four.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
