' Defines two typed DataTable classes nested in the DsProGenBo DataSet, each holding rows of its
' own strongly typed row class. For the first table, every row change and delete runs the base
' DataTable handling first. It is then raised again as a typed event that carries the row, cast to
' LorvoVexPositionTrnRow, and the DataRowChangeAction. That table's shared GetTypedTableSchema
' builds the XML schema type for the table and also registers the whole DataSet schema in the
' caller's XmlSchemaSet, unless the comparison loop finds a matching copy already there. The
' second table keeps one private DataColumn field per column and exposes them through read-only
' Column properties. It has three constructors: a public one that names and initializes the table,
' one that copies table-level settings from an existing DataTable, and one used during runtime
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet

    Partial Public Class LorvoVexPositionTrnDataTable
        Inherits TypedTableBase(Of LorvoVexPositionTrnRow)

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, for example from NewRow or
        ''' while loading data; the builder must be passed straight to the row constructor, because
        ''' DataRowBuilder cannot be created by user code.
        ''' </summary>
        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(  _
                    ByVal builder As DataRowBuilder  _
                    ) As DataRow
            ' Every row in this table is created here. This is why the OnRow* overrides can cast
            ' e.Row to LorvoVexPositionTrnRow.
            Return New LorvoVexPositionTrnRow(builder)
        End Function

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses the type returned here when it allocates typed row arrays, for
            ' example through NewRowArray, so such arrays hold LorvoVexPositionTrnRow elements
            ' rather than plain DataRow.
            Return GetType(LorvoVexPositionTrnRow)
        End Function

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Calling the base first raises the untyped RowChanged event, so handlers attached to
            ' the plain DataTable event always run before the typed handlers below.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of a VB event is Nothing while no handler is attached;
            ' testing it first avoids building a LorvoVexPositionTrnRowChangeEvent argument object
            ' that nobody would receive.
            If (Not (Me.LorvoVexPositionTrnRowChangedEvent) Is Nothing) Then
                ' e.Action passes on which DataRowChangeAction produced the event, such as Add,
                ' Change, Commit or Rollback, so one handler can tell a fresh insert from an edit
                ' or an AcceptChanges.
                RaiseEvent LorvoVexPositionTrnRowChanged(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End If
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Base RowChanging handlers run first; if one of them throws, the exception leaves
            ' this method before the typed RowChanging event is raised.
            MyBase.OnRowChanging(e)
            ' Same no-listener test as in OnRowChanged: with no typed handler attached, no event
            ' argument object is created.
            If (Not (Me.LorvoVexPositionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrnRowChanging(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End If
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' When RowDeleted fires, the row is already marked deleted, so a typed handler that
            ' reads current column values from it gets a DeletedRowInaccessibleException; it has
            ' to request the Original row version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexPositionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrnRowDeleted(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End If
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting fires before the row is marked deleted, so handlers of both the base and
            ' the typed event can still read the row's current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexPositionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrnRowDeleting(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End If
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexPositionTrnRow(ByVal row As LorvoVexPositionTrnRow)
            ' DataRowCollection.Remove takes the row out of the table entirely, with the same
            ' effect as Delete followed by AcceptChanges. No Deleted row remains, so a later
            ' adapter Update sends no delete for it. Call row.Delete instead when the removal must
            ' reach the database.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Shared schema provider for the table. It returns a fresh complex type that wraps an
        ''' optional inline schema and one DiffGram body. As a side effect, it makes sure xs holds
        ''' the schema of the whole DsProGenBo DataSet, which the returned type depends on.
        ''' </summary>
        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            ' A new DsProGenBo instance is created on every call; it supplies both the Namespace
            ' used for the fixed attribute and the serializable DataSet schema that may be added
            ' to xs.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            ' The first particle accepts elements from the standard XML Schema namespace, which is
            ' where an inline schema written ahead of the data can appear; Lax processing
            ' validates them only when a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema optional and
            ' effectively unbounded, so input with no schema at all is still accepted.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            ' The second particle requires exactly one element from the DiffGram namespace:
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1. Input without a DiffGram body
            ' therefore does not satisfy this type.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A fixed attribute value pins namespace to the DataSet's own Namespace, so an
            ' instance that carries a different value does not validate against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' tableTypeName is fixed to this table class's name in the same way, which lets a
            ' reader of the schema tell which typed table the complex type belongs to.
            attribute2.FixedValue = "LorvoVexPositionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable yields the schema for the whole DataSet, all tables included;
            ' its TargetNamespace decides whether xs needs a duplicate check.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema in the same
            ' target namespace; when the namespace is absent, control goes straight to the Add
            ' below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized DataSet schema once for the whole loop; s2 is reused for
                ' each candidate schema already in xs.
                Dim s1 As MemoryStream = New MemoryStream
                Dim s2 As MemoryStream = New MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    ' dsSchema is serialized only once, before the loop, so every candidate is
                    ' compared against the same bytes without writing them again.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' SetLength(0) empties s2 and moves its position back to 0. Otherwise a
                        ' previous 1200-byte candidate followed by a 900-byte one would leave s2
                        ' at 2100 bytes, and the length test would never succeed after the first
                        ' candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes; equal
                        ' lengths rewind both streams to position 0 for the byte walk.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Each pass reads one byte from each stream. The loop stops at the
                            ' first unequal pair of bytes or when s1 has no bytes left, so
                            ' s1.Position marks how far the walk got.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match: xs is left unchanged and
                            ' the type is returned at once, without checking any remaining
                            ' candidates.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every path out of the Try, including when Write
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace was not in xs, or when no candidate passed the
            ' comparison; the DataSet schema is then added to xs before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexPositionMstHstDataTable
        Inherits TypedTableBase(Of LorvoVexPositionMstHstRow)

        ''' <summary>
        ''' Each columnX field holds the DataColumn returned by the XColumn property of the same
        ''' name; a field stays Nothing until something assigns it, and the property returns it as
        ''' stored, with no lookup by name.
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

        Private columnAmortYTM As DataColumn

        Private columnValueYTM As DataColumn

        Private columnAccruedInterestSC As DataColumn

        Private columnAccruedInterest As DataColumn

        Private columnDRAccruedInt As DataColumn

        Private columnCRAccruedInt As DataColumn

        Private columnAccIntFx As DataColumn

        Private columnDrAccIntFx As DataColumn

        Private columnCrAccIntFx As DataColumn

        Private columnAmortAccreationSC As DataColumn

        Private columnAmortAccreation As DataColumn

        Private columnDRAmortAccre As DataColumn

        Private columnCRAmortAccre As DataColumn

        Private columnAmortAccreFX As DataColumn

        Private columnDrAmortAccreFX As DataColumn

        Private columnCrAmortAccreFX As DataColumn

        Private columnDiminution As DataColumn

        Private columnDRDiminution As DataColumn

        Private columnCRDiminution As DataColumn

        Private columnECLTest As DataColumn

        Private columnValMethod As DataColumn

        Private columnWTHTax As DataColumn

        Private columnDrWTHTax As DataColumn

        Private columnCrWTHTax As DataColumn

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

        Private columnCshMstAccruedValuation As DataColumn

        Private columnPreAcqFC As DataColumn

        Private columnGLPrefix As DataColumn

        Private columnqAgentCode As DataColumn

        Private columnKeyInDate As DataColumn

        Private columnKeyInBy As DataColumn

        ''' <summary>
        ''' Builds a standalone, empty table. InitClass runs between BeginInit and EndInit, so the
        ''' table's column setup happens inside an initialization bracket rather than as ordinary
        ''' live edits.
        ''' </summary>
        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before initialization, so InitClass runs on a table already named
            ' LorvoVexPositionMstHst. That name is used when the table is added to a DataSet or
            ' written to XML.
            Me.TableName = "LorvoVexPositionMstHst"
            ' While DataTable is between BeginInit and EndInit, constraint and expression-column
            ' work requested during InitClass is held back and applied when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable. table.DataSet is dereferenced
        ''' without a check, so passing a table that belongs to no DataSet raises
        ''' NullReferenceException here.
        ''' </summary>
        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value; leaving a property unset lets this table keep taking that value
            ' from whatever DataSet it ends up in.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their ToString names, so two distinct CultureInfo objects
            ' for en-US count as equal, and Locale is then left unset on this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's values
            ' are.
            Me.Prefix = table.Prefix
            ' This constructor copies settings only; no columns, constraints or rows of the source
            ' table are brought across here.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the serialized table contents from info before
            ' anything else in this class runs.
            MyBase.New(info, context)
            ' InitVars is called only after the base constructor has returned, so whatever it
            ' reads from the table is the already restored state, not an empty table.
            Me.InitVars
        End Sub

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                ' Column properties let callers reach DataColumn objects directly, for example to
                ' read ColumnName for a Select filter or DataView sort, or to pass to typed row
                ' accessors, without looking up columns by string.
                Return Me.columnqMasterFlag
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' Like every Column property here, this returns the field as it stands, which is
                ' Nothing if read before the field has been assigned.
                Return Me.columnHistoryDate
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                ' Returns columnBookValue1Int; a separate property and field exist for BookValue,
                ' so the two are distinct DataColumn objects and not aliases.
                Return Me.columnBookValue1Int
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                ' ExchgRateColumn follows the same pattern: read-only, with no setter, so callers
                ' cannot swap the DataColumn a property points to.
                Return Me.columnExchgRate
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIncomeColumn() As DataColumn
            Get
                Return Me.columnTIncome
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainColumn() As DataColumn
            Get
                Return Me.columnTRealisedGain
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
            Get
                Return Me.columnTRealisedGainFX
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
            Get
                Return Me.columnTUnrealisedGainsStock
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
            Get
                Return Me.columnTUnrealisedGainsExchg
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
            Get
                Return Me.columnAccruedInterestSC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntFxColumn() As DataColumn
            Get
                Return Me.columnAccIntFx
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAccIntFxColumn() As DataColumn
            Get
                Return Me.columnDrAccIntFx
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAccIntFxColumn() As DataColumn
            Get
                Return Me.columnCrAccIntFx
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
            Get
                Return Me.columnAmortAccreationSC
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreFXColumn() As DataColumn
            Get
                Return Me.columnAmortAccreFX
            End Get
        End Property

        <DebuggerNonUserCode(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
            Get
                Return Me.columnDrAmortAccreFX
            End Get
        End Property

        ''' <summary>
        ''' Each Public Event gets a hidden backing field named after it with an Event suffix, for
        ''' example LorvoVexPositionMstHstRowChangingEvent, which stays Nothing while no handler is
        ''' attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event LorvoVexPositionMstHstRowChanging As LorvoVexPositionMstHstRowChangeEventHandler

        ''' <summary>
        ''' The Changed event pairs with Changing above; handlers share the
        ''' LorvoVexPositionMstHstRowChangeEventHandler delegate type, so one method can subscribe
        ''' to any of the four events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event LorvoVexPositionMstHstRowChanged As LorvoVexPositionMstHstRowChangeEventHandler

        ''' <summary>
        ''' In DataTable's sequence, Deleting comes before the row is marked deleted and Deleted
        ''' comes after, so only Deleting handlers can still read the row's current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event LorvoVexPositionMstHstRowDeleting As LorvoVexPositionMstHstRowChangeEventHandler

        ''' <summary>
        ''' Deleted is the last of the four row events declared here; handlers that need the removed
        ''' values must read the Original version of the row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event LorvoVexPositionMstHstRowDeleted As LorvoVexPositionMstHstRowChangeEventHandler

    End Class

End Class
End Namespace
