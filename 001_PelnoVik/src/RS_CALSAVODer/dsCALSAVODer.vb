' Defines part of a typed ADO.NET DataSet: a table whose rows hold a date, a currency pair of up
' to seven characters, a day number, a source code and six Double values, keyed on the first four,
' and the start of a second, wider table of security columns. The first table builds its ten
' columns and composite key in InitClass. InitVars re-binds its column fields by name after Clone
' or deserialization. NewRowFromBuilder makes every row it creates a typed row. Row events go
' through the base DataTable first, then to typed events when handlers exist, and
' GetTypedTableSchema supplies the XML schema used when the table is serialized.
Namespace RS_CALSAVODer
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOFwdCurveHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFwdCurveHstRow)
            
            ''' <summary>
            ''' Adds a row built earlier, for callers that filled a row from
            ''' NewaaDORDAVIOFwdCurveHstRow field by field. Rows.Add checks the row against
            ''' Constraint1 and the required columns, so a duplicate key or a missing value fails at
            ''' this call rather than while the row was being filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFwdCurveHstRow(ByVal row As aaDORDAVIOFwdCurveHstRow)
                ' The row must have been created by this table's NewaaDORDAVIOFwdCurveHstRow. Rows.Add
                ' rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The parameters follow the column order set up in
            ''' InitClass, which is the order ItemArray expects; if columns there are reordered
            ''' without changing this array, values land in the wrong columns or fail type
            ''' conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFwdCurveHstRow(ByVal ValueDate As Date, ByVal qCurrencyPair As String, ByVal Day As Integer, ByVal Source As Short, ByVal Bid As Double, ByVal Offer As Double, ByVal BidCPDelta As Double, ByVal BidSLDelta As Double, ByVal OfferCPDelta As Double, ByVal OfferSLDelta As Double) As aaDORDAVIOFwdCurveHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowaaDORDAVIOFwdCurveHstRow As aaDORDAVIOFwdCurveHstRow = CType(Me.NewRow,aaDORDAVIOFwdCurveHstRow)
                ' Example: the values (date, pair, 30, 1, then six Doubles) fill columns 0 to 9 in
                ' order, so 30 lands in the Integer Day column and 1 in the Short Source column.
                Dim columnValuesArray() As Object = New Object() {ValueDate, qCurrencyPair, Day, Source, Bid, Offer, BidCPDelta, BidSLDelta, OfferCPDelta, OfferSLDelta}
                ' ItemArray assigns every column at once; a currency pair longer than seven
                ' characters is rejected here by the MaxLength set in InitClass, before the row is
                ' ever added.
                rowaaDORDAVIOFwdCurveHstRow.ItemArray = columnValuesArray
                ' A second row with the same date, pair, day and source raises a
                ' ConstraintException at this point and is not added.
                Me.Rows.Add(rowaaDORDAVIOFwdCurveHstRow)
                ' The returned row is attached to the table, so later edits to it raise the row
                ' events handled below.
                Return rowaaDORDAVIOFwdCurveHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key. The four values must be given in key order (date,
            ''' pair, day, source), because Rows.Find matches them by position against Constraint1's
            ''' columns. The result is Nothing when no row has that key, so callers must test it
            ''' before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqCurrencyPairDaySource(ByVal ValueDate As Date, ByVal qCurrencyPair As String, ByVal Day As Integer, ByVal Source As Short) As aaDORDAVIOFwdCurveHstRow
                ' CType of a Nothing result stays Nothing; a found row is the typed row because
                ' this table's rows come from NewRowFromBuilder.
                Return CType(Me.Rows.Find(New Object() {ValueDate, qCurrencyPair, Day, Source}),aaDORDAVIOFwdCurveHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's schema without its rows. The base Clone creates the new object
            ''' through CreateInstance and copies the columns and constraints into it, and InitVars
            ''' then sets the copy's typed column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast works only because CreateInstance returns this class.
                Dim cln As aaDORDAVIOFwdCurveHstDataTable = CType(MyBase.Clone,aaDORDAVIOFwdCurveHstDataTable)
                ' InitVars re-reads each column field by name from the clone's own Columns, so the
                ' copy's fields refer to its columns and not to any set earlier.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a fresh table of the same kind, as the base
            ''' Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' This must return the typed class, because Clone casts the base result to
                ' aaDORDAVIOFwdCurveHstDataTable.
                Return New aaDORDAVIOFwdCurveHstDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds each column field to the column of the same name in the current Columns
            ''' collection. It serves Clone and any case where the columns exist but the fields are
            ''' not set. The names must match those given in InitClass, because DataColumnCollection
            ''' returns Nothing for an unknown name and the field would then be Nothing without any
            ''' error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, not position, so a restored table whose columns come
                ' in another order still binds correctly.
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
            
            ''' <summary>
            ''' Builds the schema from scratch: each column is created with its name and type and
            ''' added to Columns, which fixes its position, and then the composite key and the
            ''' column rules are applied. The add order here is the order that ItemArray and the Add
            ''' overload above rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes the column as a child element when the table is
                ' serialized to XML.
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                ' Day is stored as Integer and Source as Short; both are key columns, so the
                ' values given to FindByValueDateqCurrencyPairDaySource are compared in these
                ' types.
                Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDay)
                Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSource)
                ' Bid, Offer and the four delta columns are Double; none is part of the key, so
                ' two rows may share all six values.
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
                ' The final True makes this constraint the table's primary key, which Rows.Find
                ' uses, and it rejects a second row with equal date, pair, day and source. Whether
                ' pairs that differ only in letter case count as equal follows the table's
                ' CaseSensitive setting.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqCurrencyPair, Me.columnDay, Me.columnSource}, true))
                ' Every column in this table is required: a row holding DBNull in any of them is
                ' refused when it is added.
                Me.columnValueDate.AllowDBNull = false
                Me.columnqCurrencyPair.AllowDBNull = false
                ' Seven characters is the longest pair the column accepts; a longer string fails
                ' when it is assigned.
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
            
            ''' <summary>
            ''' Fill all ten columns before adding the row, because each is required.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFwdCurveHstRow() As aaDORDAVIOFwdCurveHstRow
                ' The returned row is detached. It does not belong to Rows and is not checked
                ' against the key until it is passed to AddaaDORDAVIOFwdCurveHstRow.
                Return CType(Me.NewRow,aaDORDAVIOFwdCurveHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This makes NewRow produce aaDORDAVIOFwdCurveHstRow objects. The casts in
                ' AddaaDORDAVIOFwdCurveHstRow and NewaaDORDAVIOFwdCurveHstRow depend on it.
                Return New aaDORDAVIOFwdCurveHstRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses this type when it creates row arrays, so it must name the same class
            ''' that NewRowFromBuilder returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOFwdCurveHstRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged event is raised first, so handlers of the plain DataTable event
            ''' run before the typed ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is subscribed. The cast of e.Row
                ' holds because NewRowFromBuilder makes every row of this table an
                ' aaDORDAVIOFwdCurveHstRow.
                If (Not (Me.aaDORDAVIOFwdCurveHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFwdCurveHstRowChanged(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs during an add or an edit, before the change is committed; an exception thrown
            ''' from either handler propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The test reads the hidden backing field VB declares for the event, which is
                ' Nothing while no handler is attached, so no event object is built in that case.
                If (Not (Me.aaDORDAVIOFwdCurveHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFwdCurveHstRowChanging(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After a delete, a row's current values can no longer be read, so handlers of the
            ''' typed Deleted event should use only the row's original version or its state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFwdCurveHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFwdCurveHstRowDeleted(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFwdCurveHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFwdCurveHstRowDeleting(Me, New aaDORDAVIOFwdCurveHstRowChangeEvent(CType(e.Row,aaDORDAVIOFwdCurveHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out entirely rather than marking it deleted, so no pending
            ''' deletion is left for a later update against a database; the row's Delete method
            ''' keeps one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFwdCurveHstRow(ByVal row As aaDORDAVIOFwdCurveHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Tells XML serialization what this table looks like. It returns a complex type made
            ''' of two open wildcards and two fixed attributes that name the DataSet namespace and
            ''' this table's type. As a side effect it adds the whole DataSet's schema to xs, unless
            ''' a copy that compares equal is already there, so repeated calls do not register it
            ''' twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is created only to read its namespace and its serializable schema.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' from zero up to Decimal.MaxValue, which XmlSchemaAny treats as unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format DataSet uses to carry rows together with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the DataSet's namespace, so a reader can tell
                ' which typed DataSet the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFwdCurveHstDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence of wildcards becomes the body of the type; the two attributes sit
                ' outside it.
                type.Particle = sequence
                ' dsSchema describes the whole DataSet, not only this table, so every table of the
                ' DataSet offers the same schema to xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing for this target namespace the search is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers: s1 holds this DataSet's schema, and s2 is refilled
                    ' for each candidate so the two can be compared as bytes.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written only once, before the loop, and reused for
                        ' every comparison.
                        dsSchema.Write(s1)
                        ' Only schemas already registered under the same target namespace are
                        ' candidates.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2, so bytes of the previous candidate do not
                            ' stay in front of the next one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths settle the comparison at once; only candidates of
                            ' equal length are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                ' Both positions go back to 0 because writing left them at the end
                                ' of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of bytes
                                ' that differ or when s1 is used up. Example: two 500-byte schemas
                                ' that differ at byte 120 stop with s1.Position at 121, so the
                                ' test below fails and the next candidate is tried; if no byte
                                ' differs, s1.Position ends at 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers whether the loop returns early,
                        ' finishes, or throws while a schema is being written.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or none existed, so the DataSet schema is
                ' registered here.
                xs.Add(dsSchema)
                ' The same type object is returned whether or not the schema was added; only the
                ' contents of xs differ.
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
            ''' Each Private field holds one DataColumn of the table, and the Column properties
            ''' below return these fields, so callers get the column object without a lookup by
            ''' name.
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
            
            ''' <summary>
            ''' Creates the table on its own, with the fixed name pvaaDerSecurityPDFSelect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvaaDerSecurityPDFSelect"
                ' BeginInit and EndInit bracket InitClass, so the DataTable defers parts of its
                ' setup until the whole schema has been built.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty table that copies naming and sizing settings from another table. The
            ''' source must belong to a DataSet, because each comparison reads table.DataSet;
            ''' columns and rows are not copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source's value differs
                ' from its DataSet's, so the new table gets an explicit value only where the
                ' source had its own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case; MinimumCapacity only
                ' presizes row storage and does not limit the row count.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from binary serialization; the base constructor
            ''' restores the table from info.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars runs after the base constructor, so it sees the columns that were just
                ' restored.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object, not a value; the values themselves are held by the rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' Like each property in this group, this returns Nothing while its field has not been
            ''' set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
