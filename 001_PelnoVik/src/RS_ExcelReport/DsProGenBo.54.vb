' Holds part of a DataSet subclass that nests two strongly typed tables. The first table turns the
' DataTable row-change hooks into typed events. It also builds its own XML schema type and adds
' the owning dataset's schema to a caller's XmlSchemaSet, skipping any byte-identical copy already
' there. The second table keeps one private field per column, exposed through read-only
' properties. Its constructors set it up in a fixed order: TableName first, then InitClass between
' BeginInit and EndInit. Its typed row events mirror the first table's. Rows reach the typed
' events only through the standard DataTable pipeline; each override lets the base class raise its
' own untyped event before the typed one.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml.Schema

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexSettlementTrnDataTable
        Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
        
        ''' <summary>
        ''' Runs after a row change has been applied. The base call comes first, so handlers on the
        ''' untyped RowChanged event run before typed handlers. The typed event then wraps the same
        ''' row and DataRowAction in a LorvoVexSettlementTrnRowChangeEvent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base implementation is what raises the untyped RowChanged event, so dropping
            ' this call would silence every listener attached to the plain DataTable event.
            MyBase.OnRowChanged(e)
            ' Visual Basic backs each event with a hidden field named with an Event suffix, which
            ' is Nothing while no handler is attached. Testing it skips the row cast and the
            ' allocation of the event object when nobody is listening.
            If (Not (Me.LorvoVexSettlementTrnRowChangedEvent) Is Nothing) Then
                ' CType requires the row to be a LorvoVexSettlementTrnRow. A DataRow of any other
                ' class would throw InvalidCastException here, after the base event has already
                ' fired.
                RaiseEvent LorvoVexSettlementTrnRowChanged(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as OnRowChanged, but raised before the change takes effect. Typed handlers
        ''' therefore learn of the pending DataRowAction (Add, Change, Commit and so on) while it is
        ''' still in progress.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Base first again, so untyped RowChanging handlers always precede the typed
            ' LorvoVexSettlementTrnRowChanging handlers for the same change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexSettlementTrnRowChangingEvent) Is Nothing) Then
                ' The event object carries the cast row and e.Action unchanged, so typed handlers
                ' see exactly the action the DataTable reported.
                RaiseEvent LorvoVexSettlementTrnRowChanging(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. Reading current values of a deleted row throws
        ''' DeletedRowInaccessibleException, so handlers that need its data must ask for
        ''' DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Keeps the untyped RowDeleted event firing ahead of the typed one, matching the order
            ' used by the other three overrides.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexSettlementTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexSettlementTrnRowDeleted(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion is carried out, with the same base-then-typed ordering and the
        ''' same no-listener shortcut as the other overrides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexSettlementTrnRowDeletingEvent) Is Nothing) Then
                ' The row is cast while it is still intact, because the deletion has not happened
                ' yet at this point.
                RaiseEvent LorvoVexSettlementTrnRowDeleting(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table outright instead of marking it Deleted.
        ''' DataRowCollection.Remove accepts the deletion immediately, so a later data adapter
        ''' update will not see the row and will issue no delete for it. Call Delete on the row
        ''' instead when the deletion must reach a data source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexSettlementTrnRow(ByVal row As LorvoVexSettlementTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence of any number of elements from the
        ''' XML Schema namespace, followed by exactly one diffgram element, plus two fixed
        ''' attributes. As a side effect it adds the owning dataset's schema to xs, unless an
        ''' identical one is already there. The returned type is the same whether or not xs changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its Namespace and its serializable schema.
            ' It carries none of the caller's data, so the result is identical on every call.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, which is where an
            ' inline schema written with the data would appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue is how XmlSchemaAny expresses
            ' zero-to-unbounded, so the wildcard may be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a matched element only when a schema for it is known and
            ' otherwise lets it pass unchecked.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard admits the diffgram element that carries the rows and their
            ' change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram element
            ' is required after any schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' A FixedValue attribute forces every instance to carry exactly that value. These two
            ' pin the XML to this dataset's namespace and to the table class name.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The name is given as literal text, so renaming the class without changing this
            ' string would make the schema name a class that no longer exists.
            attribute2.FixedValue = "LorvoVexSettlementTrnDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the type's content model only after both wildcards are in it.
            ' Items added to sequence later would still be reflected, because the same object is
            ' referenced.
            type.Particle = sequence
            ' dsSchema is serialized and compared with each schema xs already holds for the same
            ' target namespace. It is added only when no byte-identical copy exists, so repeated
            ' calls do not pile up duplicates.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace at all, the comparison is skipped
            ' and execution falls straight through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds dsSchema's serialized bytes, written once. s2 is reused as scratch
                ' space for every candidate.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only schemas registered under the dataset's target namespace are candidates;
                    ' schemas for other namespaces in xs are never compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write stops bytes from a longer earlier
                        ' candidate from lingering past the end of a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length cannot match, so the byte scan runs only for
                        ' equal lengths. Example: both 120 bytes with the first difference at
                        ' index 40 stops the loop at s1.Position 41, not 120, and the next
                        ' candidate is tried. If all 120 bytes match, Position reaches 120 and the
                        ' type is returned without adding anything.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are reset because the preceding writes left each
                            ' stream positioned at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The end-of-stream test is checked first, so ReadByte is never called
                            ' once s1 is exhausted. Each pass reads one byte from each stream,
                            ' keeping the two positions in step.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end means the loop stopped because every byte matched, not
                            ' because of a mismatch.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers, whether the method returns early from
                    ' inside the loop or an exception escapes from a Write call.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held no schema for this namespace, or none matched byte for byte. A
            ' schema with the same target namespace but different content is added alongside the
            ' existing ones rather than replacing them.
            xs.Add(dsSchema)
            ' The same complex type is returned on this path and on the early-return path; the two
            ' differ only in whether xs was changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
        
        ''' <summary>
        ''' One field per column of the second table. None of the three constructors assigns these
        ''' fields directly. Each is read back through its matching Column property, which returns
        ''' Nothing until the field has been bound to a column.
        ''' </summary>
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
        
        Private columnqIntSector As DataColumn
        
        Private columnqRank As DataColumn
        
        Private columnBoard As DataColumn
        
        Private columnCloseCycle As DataColumn
        
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnBndCalc_c As DataColumn
        
        Private columnExFaceValue As DataColumn
        
        Private columnExPreAcq As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnvaHedgeTagKey As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnExRateClass As DataColumn
        
        Private columnPExRateClass As DataColumn
        
        ''' <summary>
        ''' Constructor for a standalone table. TableName is set first, then InitClass runs between
        ''' BeginInit and EndInit. DataTable defers finishing its initialization until EndInit, so
        ''' the three calls must stay paired and in this order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The fixed name is assigned before any setup runs, so everything InitClass does
            ' happens on a table already carrying its final name.
            Me.TableName = "pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail"
            Me.BeginInit
            Me.InitClass
            ' Omitting EndInit after BeginInit would leave the table stuck in initializing mode.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table but neither its columns nor
        ''' its rows. table.DataSet must not be Nothing, because three of the checks read it and
        ''' would throw NullReferenceException on a table outside any dataset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. When the values match, the property is left unset, so this
            ' table keeps inheriting from whichever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name text. For example, a table and a dataset
            ' both using en-US count as equal even when they hold distinct CultureInfo instances.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no dataset-level counterpart to compare against, so
            ' they are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores the table, including its name, from the
        ''' SerializationInfo. This path calls InitVars rather than InitClass and does not set
        ''' TableName itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' InitVars runs only after MyBase.New has finished, so it operates on a table whose
            ' contents have already been restored.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property hands out the DataColumn cached in its field. Indexing a DataRow
        ''' with the DataColumn object avoids a by-name lookup and keeps working if the column's
        ''' name changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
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
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' BookValueColumn and BookValue1IntColumn return two distinct columns; the shared prefix
        ''' does not make them interchangeable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        ''' <summary>
        ''' MarketValueSCColumn, MarketValueFCColumn and RefMarketValueFCColumn are separate
        ''' columns, each with its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        ''' <summary>
        ''' The AccruedInterest, AmortAccreation and Diminution accessors each come with DR and CR
        ''' companions that map to separate fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' StockNameColumn, like every accessor above it, only reads its field and never creates or
        ''' looks up a column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for the second table, declared with its own handler delegate. As with the
        ''' first table, Visual Basic gives each event a hidden backing field named with an Event
        ''' suffix. That field stays Nothing until a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChanging As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler
        
        ''' <summary>
        ''' The Changed event carries the same table-specific handler type as Changing, so one
        ''' method can subscribe to both.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChanged As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted share that handler type too, so all four events can be handled by a
        ''' single method that inspects the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowDeleting As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Adding or removing handlers here does not touch the untyped DataTable RowDeleted event,
        ''' which callers subscribe to separately.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowDeleted As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
