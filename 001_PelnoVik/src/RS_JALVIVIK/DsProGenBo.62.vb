' Part of a typed DataSet: one nested table class forwards DataTable row events as strongly typed
' events and describes itself to XML serialization, and a second nested table class exposes its
' columns through typed accessors. For each of the four row notifications, the base DataTable
' handler runs first, and then, only if a subscriber is attached, a typed event is raised that
' carries the same row and action. GetTypedTableSchema returns a complex type made of two
' wildcards and two fixed attributes. As a side effect, it adds the DataSet's schema to the
' caller's schema set, unless a serialized comparison finds a match already there. The second
' table class can be built new, copied from an existing DataTable's settings, or restored from
' serialization data, and its column properties hand back cached DataColumn fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexSettlementTrnDataTable
        Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
        
        ''' <summary>
        ''' Overrides the DataTable hook so typed RowChanged subscribers are notified after the base
        ''' class has raised the ordinary RowChanged event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so untyped DataTable.RowChanged handlers always see the
            ' change before typed handlers do.
            MyBase.OnRowChanged(e)
            ' LorvoVexSettlementTrnRowChangedEvent is the hidden delegate field that VB generates
            ' for the event, and it is Nothing while no handler is attached; testing it skips the
            ' cast and the allocation of the event-args object when nobody listens.
            If (Not (Me.LorvoVexSettlementTrnRowChangedEvent) Is Nothing) Then
                ' The cast assumes every row in this table is a LorvoVexSettlementTrnRow. A row of
                ' another type would throw InvalidCastException here, after the change has already
                ' been applied.
                RaiseEvent LorvoVexSettlementTrnRowChanged(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row change is committed, so typed subscribers can inspect the proposed
        ''' values; an exception thrown from a handler propagates out of the row edit that triggered
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Untyped RowChanging handlers run before the typed ones, in the same order as the
            ' other three overrides.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexSettlementTrnRowChangingEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so subscribers can tell an add, change,
                ' commit or rollback apart by the same DataRowAction value the base event carried.
                RaiseEvent LorvoVexSettlementTrnRowChanging(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted; by then the row's current values can no
        ''' longer be read, so handlers must ask for DataRowVersion.Original to see its data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base event fires first, as in OnRowChanged.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexSettlementTrnRowDeletedEvent) Is Nothing) Then
                ' The row handed to subscribers is the same object that is now in the Deleted
                ' state, not a copy taken before deletion.
                RaiseEvent LorvoVexSettlementTrnRowDeleted(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted, while its current values are still readable; this
        ''' is the last point at which typed handlers can read them normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run before typed handlers here too, keeping all four notifications in
            ' the same order.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexSettlementTrnRowDeletingEvent) Is Nothing) Then
                ' Same Nothing check and cast pattern as the other three overrides, so a handler
                ' attached to only one typed event costs nothing for the other three.
                RaiseEvent LorvoVexSettlementTrnRowDeleting(Me, New LorvoVexSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexSettlementTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a typed row so callers cannot pass a plain DataRow by mistake at compile time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexSettlementTrnRow(ByVal row As LorvoVexSettlementTrnRow)
            ' Rows.Remove drops the row from the collection outright instead of leaving it in the
            ' Deleted state, so no pending delete remains for a later change-tracking update to
            ' pick up; the row must belong to this table's Rows collection.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for XML serialization: it returns the element type for this table and,
        ''' as a side effect, makes sure the DataSet's own schema is present in xs, so the caller
        ''' must pass a live, writable XmlSchemaSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' type is the value finally returned on both exit paths; sequence becomes its content
            ' model.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole DsProGenBo is created on each call only to read its Namespace and produce
            ' its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard admits any number of elements from the XML Schema namespace, from
            ' zero to unbounded, so an inline schema may precede the table data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching declaration is
            ' known and otherwise accepts it as is.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element in the diffgram namespace, which is where
            ' DataTable serialization writes the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs is left at its default, so exactly one diffgram element
            ' is expected after the optional schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the serialized table to the DataSet's XML
            ' namespace, read from the throwaway instance created above.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName attribute records which typed table class produced the XML.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexSettlementTrnDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence is attached only after both wildcards are in it, so the returned type's
            ' content is complete before any early return.
            type.Particle = sequence
            ' This is the schema that is either matched against xs or added to it; its
            ' TargetNamespace drives the lookup below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing for this target namespace, no comparison is needed and control
            ' goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet schema serialized once; s2 is reused as scratch space for
                ' each candidate schema already in the set.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializing the DataSet schema once, outside the loop, avoids writing it
                    ' again for each candidate.
                    dsSchema.Write(s1)
                    ' Only schemas sharing the DataSet schema's target namespace are enumerated;
                    ' schemas in other namespaces are never compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a longer earlier
                        ' candidate from trailing the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most candidates cheaply: if s1 is 1200
                        ' bytes and the candidate writes 1180, its bytes are never read.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because each Write left its stream
                            ' positioned at the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test and the loop stops at the end
                            ' of s1 or just after the first unequal pair; because the lengths are
                            ' equal, s2 cannot run out first. For two 3-byte streams that differ
                            ' in the first byte, both reads advance to position 1, the loop ends,
                            ' and 1 is not 3, so the candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match: the schema is treated as
                            ' already present.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips the Add below, so the same schema is not
                                ' added to the set a second time; the Finally block still closes
                                ' both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well as when the loop ends or
                    ' an exception is thrown, so the streams are closed on every path out of the
                    ' Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the DataSet schema
            ' joins the set so the returned type's fixed attributes can be resolved against it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
        
        ''' <summary>
        ''' Builds an empty, standalone table. The fixed TableName must agree with the name the
        ''' DataSet uses to locate this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail"
            ' BeginInit and EndInit bracket InitClass, so the table defers its initialization-time
            ' processing until every column InitClass sets up is in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing DataTable; none of its columns, rows
        ''' or constraints are carried over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' This reads table.DataSet, so the source table must belong to a DataSet or a
            ' NullReferenceException is thrown. CaseSensitive is copied only when it differs from
            ' the DataSet's value, so a matching value stays unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects with the
            ' same name count as equal and Locale is left unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' As with the two settings above, Namespace is set only when the source table
            ' overrides the DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is deserialized: the base constructor restores the table
        ''' from info, and then InitVars runs; unlike the default constructor, InitClass is not
        ''' called on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Every accessor from here to the end returns its cached column field directly, without
        ''' looking up Columns by name, so it reflects whatever that field was last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' Returning the DataColumn object rather than a name lets callers index rows or
                ' build expressions without string lookups that could silently go out of step with
                ' the schema.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                ' Like its neighbours, this accessor has no setter; the field behind it is
                ' assigned only inside the class.
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                ' The accessor exposes only the DataColumn object; reading or writing a value
                ' still goes through a row.
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As DataColumn
            Get
                ' The DataColumn carries type, default value and null rules, so callers can
                ' inspect them here before reading values from rows.
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
            Get
                ' Field and property names match apart from the "column" prefix, so renaming a
                ' column means renaming both together.
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                ' The last accessor follows the same pattern: a getter-only property over the
                ' cached field, with no lookup or validation of its own.
                Return Me.columnStockName
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
