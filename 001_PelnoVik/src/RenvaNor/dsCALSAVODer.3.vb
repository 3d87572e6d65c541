' Defines two typed tables nested in the dsCALSAVODer DataSet. aaDORDAVIOFwdCurveHstDataTable
' holds ten non-null columns keyed by ValueDate, qCurrencyPair, Day and Source, and the order in
' which InitClass creates them fixes the positions used when a row is filled from an array of
' values. Rows come either from NewaaDORDAVIOFwdCurveHstRow followed by the row overload of
' AddaaDORDAVIOFwdCurveHstRow, or from the value overload in one step, and are found again by the
' four-part primary key. InitClass builds the column fields and InitVars, which Clone calls,
' rebinds them by name, so the two must agree on column names; row change and delete notifications
' are passed on as typed events after the base handling runs. pvaaDerSecurityPDFSelectDataTable
' keeps one DataColumn field per column and exposes each through a read-only ...Column property.
Namespace RenvaNor
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFwdCurveHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFwdCurveHstRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFwdCurveHstRow(ByVal row As aaDORDAVIOFwdCurveHstRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFwdCurveHstRow(ByVal ValueDate As Date, ByVal qCurrencyPair As String, ByVal Day As Integer, ByVal Source As Short, ByVal Bid As Double, ByVal Offer As Double, ByVal BidCPDelta As Double, ByVal BidSLDelta As Double, ByVal OfferCPDelta As Double, ByVal OfferSLDelta As Double) As aaDORDAVIOFwdCurveHstRow
            ' NewRow returns a detached row of the typed class, so the CType cannot fail. The row
            ' is not part of the table until Rows.Add below.
            Dim rowaaDORDAVIOFwdCurveHstRow As aaDORDAVIOFwdCurveHstRow = CType(Me.NewRow,aaDORDAVIOFwdCurveHstRow)
            ' ItemArray matches values to columns by position alone, so this array must follow the
            ' column order created in InitClass. For example, Day = 30 and Source = 1 land in the
            ' third and fourth columns, and swapping two Double arguments such as Bid and Offer
            ' would store them silently in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ValueDate, qCurrencyPair, Day, Source, Bid, Offer, BidCPDelta, BidSLDelta, OfferCPDelta, OfferSLDelta}
            ' All ten columns are non-null and the row is filled before it is added, so passing a
            ' complete argument list meets the AllowDBNull rules. A qCurrencyPair longer than 7
            ' characters is rejected because of the MaxLength set in InitClass.
            rowaaDORDAVIOFwdCurveHstRow.ItemArray = columnValuesArray
            ' A key that duplicates an existing row fails here with a ConstraintException, and the
            ' table is left unchanged. The new row is returned only on success.
            Me.Rows.Add(rowaaDORDAVIOFwdCurveHstRow)
            Return rowaaDORDAVIOFwdCurveHstRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateqCurrencyPairDaySource(ByVal ValueDate As Date, ByVal qCurrencyPair As String, ByVal Day As Integer, ByVal Source As Short) As aaDORDAVIOFwdCurveHstRow
            ' Rows.Find searches the primary key made by the unique constraint in InitClass, so
            ' the values must follow its order: ValueDate, qCurrencyPair, Day, Source. For
            ' example, Find(date, pair, 30, 1) returns the row whose Day is 30 and Source is 1, or
            ' Nothing if no row has that key. CType on Nothing passes Nothing through unchanged.
            Return CType(Me.Rows.Find(New Object() {ValueDate, qCurrencyPair, Day, Source}),aaDORDAVIOFwdCurveHstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies only the schema, and it gets the new object from CreateInstance,
            ' which is why the cast to this typed class holds. The clone's column fields do not
            ' yet point at the clone's own columns, so InitVars must run before the typed column
            ' accessors are used on the copy.
            Dim cln As aaDORDAVIOFwdCurveHstDataTable = CType(MyBase.Clone,aaDORDAVIOFwdCurveHstDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base Clone and Copy call this to create the object they fill. Returning the typed
            ' class keeps copies typed and makes the CType in Clone valid.
            Return New aaDORDAVIOFwdCurveHstDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name and does not create it. The names must match those used
            ' in InitClass exactly; a name with no matching column leaves the field as Nothing
            ' instead of raising an error. This is needed wherever the columns already exist but
            ' the fields are unset, as in Clone.
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columnDay = MyBase.Columns("Day")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnBid = MyBase.Columns("Bid")
            Me.columnOffer = MyBase.Columns("Offer")
            Me.columnBidCPDelta = MyBase.Columns("BidCPDelta")
            Me.columnBidSLDelta = MyBase.Columns("BidSLDelta")
            Me.columnOfferCPDelta = MyBase.Columns("OfferCPDelta")
            Me.columnOfferSLDelta = MyBase.Columns("OfferSLDelta")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns in the order that sets their ItemArray positions: ValueDate,
            ' qCurrencyPair, Day, Source, Bid, Offer, BidCPDelta, BidSLDelta, OfferCPDelta,
            ' OfferSLDelta. None has a default value, so an unset value is DBNull. Reordering
            ' these lines changes what the value overload of AddaaDORDAVIOFwdCurveHstRow writes
            ' where.
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnBid = New Global.System.Data.DataColumn("Bid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBid)
            Me.columnOffer = New Global.System.Data.DataColumn("Offer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffer)
            Me.columnBidCPDelta = New Global.System.Data.DataColumn("BidCPDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidCPDelta)
            Me.columnBidSLDelta = New Global.System.Data.DataColumn("BidSLDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidSLDelta)
            Me.columnOfferCPDelta = New Global.System.Data.DataColumn("OfferCPDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfferCPDelta)
            Me.columnOfferSLDelta = New Global.System.Data.DataColumn("OfferSLDelta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfferSLDelta)
            ' The final True makes this constraint the table's PrimaryKey as well as a uniqueness
            ' rule over the four key columns. FindByValueDateqCurrencyPairDaySource depends on
            ' that primary key existing and on the column order given here.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqCurrencyPair, Me.columnDay, Me.columnSource}, true))
            ' Every column, key or not, rejects DBNull, so a row must have all ten values set
            ' before it can be added.
            Me.columnValueDate.AllowDBNull = false
            Me.columnqCurrencyPair.AllowDBNull = false
            ' Limits qCurrencyPair to 7 characters; longer strings are rejected when the value is
            ' assigned.
            Me.columnqCurrencyPair.MaxLength = 7
            Me.columnDay.AllowDBNull = false
            Me.columnSource.AllowDBNull = false
            Me.columnBid.AllowDBNull = false
            Me.columnOffer.AllowDBNull = false
            Me.columnBidCPDelta.AllowDBNull = false
            Me.columnBidSLDelta.AllowDBNull = false
            Me.columnOfferCPDelta.AllowDBNull = false
            Me.columnOfferSLDelta.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFwdCurveHstRow() As aaDORDAVIOFwdCurveHstRow
            ' The row returned is detached and all its columns are DBNull. The caller must set
            ' every column before passing it to AddaaDORDAVIOFwdCurveHstRow, or the add fails on
            ' the non-null columns.
            Return CType(Me.NewRow,aaDORDAVIOFwdCurveHstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow produce typed rows. The CType calls in AddaaDORDAVIOFwdCurveHstRow and
            ' NewaaDORDAVIOFwdCurveHstRow depend on it.
            Return New aaDORDAVIOFwdCurveHstRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the DataTable infrastructure which row class this table produces. It must
            ' agree with the class built in NewRowFromBuilder.
            Return GetType(aaDORDAVIOFwdCurveHstRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event fires with the same row and
            ' DataRowAction. The cast holds because every row in this table is created as the
            ' typed class.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOFwdCurveHstRowChanged(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a change is committed, using the same pattern as the other
            ' notifications: base handling first, then the typed event.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOFwdCurveHstRowChanging(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after a row has been deleted. The row is passed on as it stands, so a handler
            ' should not expect to read its current values.
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOFwdCurveHstRowDeleted(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a row is deleted and gives the typed row to handlers while its values
            ' can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOFwdCurveHstRowDeleting(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFwdCurveHstRow(ByVal row As aaDORDAVIOFwdCurveHstRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted. As
            ' a result, no deletion is left for a later update to send, unlike calling Delete on
            ' the row.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table. The type contains two wildcard elements
            ' and two attributes with fixed values, and the full dataset schema is registered in
            ' xs if an equal copy is not already there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is needed only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue let this wildcard appear any
            ' number of times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' This second wildcard must appear at least once; its MaxOccurs keeps the default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's Namespace, so serialized data must
            ' carry that same value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Records the typed table class name, so a reader of the schema can tell which table
            ' type the content belongs to.
            attribute2.FixedValue = "aaDORDAVIOFwdCurveHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializing this schema lets it be compared byte for byte with schemas already held
            ' for the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing for this target namespace, the comparison is skipped and the
            ' schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate. Only s2 is rewritten on
                    ' each pass.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that each candidate schema is written into an empty
                        ' stream and never mixed with bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison runs
                        ' only when the lengths are equal. For example, 812 bytes against 812
                        ' bytes is compared, while 812 against 790 moves on to the next schema.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and are positioned at their end, so
                            ' both must be rewound before they are read.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams in step. The loop stops either when s1 is used
                            ' up or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the Try, including
                    ' the early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or when no held schema matched, so
            ' the dataset schema is added to xs exactly once on this path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvaaDerSecurityPDFSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvaaDerSecurityPDFSelectRow)

        ''' <summary>
        ''' Each field below holds one column of this table and is returned unchanged by the
        ''' matching ...Column property. A field stays Nothing until it is bound, which the
        ''' constructors do through InitClass or InitVars.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnqEqtLink As Global.System.Data.DataColumn

        Private columnqBndLink As Global.System.Data.DataColumn

        Private columnqCshLink As Global.System.Data.DataColumn

        Private columnqDerLink As Global.System.Data.DataColumn

        Private columnISINCode As Global.System.Data.DataColumn

        Private columnqAssetClass As Global.System.Data.DataColumn

        Private columnComplianceAssetClass As Global.System.Data.DataColumn

        Private columnStockName As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnValMethod As Global.System.Data.DataColumn

        Private columnIssuedSize As Global.System.Data.DataColumn

        Private columnqIssuerCode As Global.System.Data.DataColumn

        Private columnqKLSESector As Global.System.Data.DataColumn

        Private columnqIntSector As Global.System.Data.DataColumn

        Private columnqAssetAccType As Global.System.Data.DataColumn

        Private columnStockCurrency As Global.System.Data.DataColumn

        Private columnqCountryID As Global.System.Data.DataColumn

        Private columnInactive As Global.System.Data.DataColumn

        Private columnStockCycle As Global.System.Data.DataColumn

        Private columnLowCostMV As Global.System.Data.DataColumn

        Private columnListedFlag As Global.System.Data.DataColumn

        Private columnIslamicFlag As Global.System.Data.DataColumn

        Private columnKeyInDate As Global.System.Data.DataColumn

        Private columnKeyInBy As Global.System.Data.DataColumn

        Private columnRebatableFlag As Global.System.Data.DataColumn

        Private columnRebateFeeRate As Global.System.Data.DataColumn

        Private columnIDSource As Global.System.Data.DataColumn

        Private columnqDerType As Global.System.Data.DataColumn

        Private columnqCPCode As Global.System.Data.DataColumn

        Private columnExchange As Global.System.Data.DataColumn

        Private columnMaturityDate As Global.System.Data.DataColumn

        Private columnfPriceMultiple As Global.System.Data.DataColumn

        Private columniContractMultiple As Global.System.Data.DataColumn

        Private columnmnSpotMthDep As Global.System.Data.DataColumn

        Private columnmnBackMthDep As Global.System.Data.DataColumn

        Private columnmnSpreadDep As Global.System.Data.DataColumn

        Private columnmnClearingFee As Global.System.Data.DataColumn

        Private columniMaxContractLimit As Global.System.Data.DataColumn

        Private columnvaOptType_PutCall As Global.System.Data.DataColumn

        Private columnvaOptType_AE As Global.System.Data.DataColumn

        Private columnfStrikePrice As Global.System.Data.DataColumn

        Private columnvaLinkedAsset As Global.System.Data.DataColumn

        Private columnfIntRate As Global.System.Data.DataColumn

        Private columndtLCD As Global.System.Data.DataColumn

        Private columndtNCD As Global.System.Data.DataColumn

        Private columnqCurrencyCode As Global.System.Data.DataColumn

        Private columnDerTypeDesc As Global.System.Data.DataColumn

        Private columnvaFloatIndex As Global.System.Data.DataColumn

        Private columniFrecuency As Global.System.Data.DataColumn

        Private columnqFloatCurrency As Global.System.Data.DataColumn

        Private columnBasis As Global.System.Data.DataColumn

        Private columnqCurrencyPair As Global.System.Data.DataColumn

        Private columniCalcMethod As Global.System.Data.DataColumn

        Private columnqCommAssetClass As Global.System.Data.DataColumn

        Private columnqUTFLink As Global.System.Data.DataColumn

        Private columnGuaranteedEndDate As Global.System.Data.DataColumn

        Private columnIssueDate As Global.System.Data.DataColumn

        Private columniTotalObsPeriod As Global.System.Data.DataColumn

        Private columnDerDescription As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets TableName first, then builds the schema between BeginInit and EndInit.
            ' DataTable defers its initialization work until EndInit, so the columns are set up as
            ' one unit.
            MyBase.New
            Me.TableName = "pvaaDerSecurityPDFSelect"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies only table-level settings from the given table; its columns and rows are not
            ' copied.
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet; otherwise table.DataSet is Nothing and
            ' this comparison throws. CaseSensitive is copied only when it differs from the
            ' dataset's value, and otherwise the table keeps following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings. For example, a table using fr-FR
            ' inside a dataset using en-US keeps fr-FR, while a table matching the dataset is left
            ' to inherit.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when it differs from the dataset's, following the same
            ' inherit-unless-different rule.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because the dataset has no
            ' value for them to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and data from the serialized form. InitVars
            ' must then bind the column fields to the restored columns, or every ...Column
            ' property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The returned DataColumn is this table's own instance, so it belongs in row
                ' indexers and column lookups for this table only, not for another table that
                ' happens to have the same column name.
                Return Me.columnqStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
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
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other accessors, this only returns the stored field; its value is
                ' decided entirely by the constructors' InitClass or InitVars call.
                Return Me.columnInactive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                ' The column is returned without its type or constraints being checked, so callers
                ' rely on the schema built when the table was constructed.
                Return Me.columnMaturityDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniContractMultiple
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpotMthDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnSpotMthDep
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
            Get
                ' This is the last of the column accessors. Each one is a plain read of its field,
                ' and none of them creates or looks up a column.
                Return Me.columnmnBackMthDep
            End Get
        End Property

    End Class

End Class
End Namespace
