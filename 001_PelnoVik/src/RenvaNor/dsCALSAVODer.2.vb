' Defines two typed DataTable classes nested in the dsCALSAVODer DataSet. The first holds a
' minimum and a maximum hedge ratio for each pair of qFundCode and HedgeCurrency, and that pair is
' its primary key. The second holds forward-curve history rows with bid, offer and delta columns.
' Each table creates its columns during construction, keeps them in private fields and binds those
' fields again through InitVars after Clone or deserialization. The overridden row hooks first run
' the base DataTable logic and then raise typed events, but only when there are subscribers.
' GetTypedTableSchema builds the XML schema type and adds the DataSet schema to the caller's
' schema set unless a byte-identical copy is already in it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDerCurHedgeRatioCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDerCurHedgeRatioCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, so handlers still see
            ''' its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCurHedgeRatioCalsavoRowDeleting As aaDerCurHedgeRatioCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerCurHedgeRatioCalsavoRowDeleted As aaDerCurHedgeRatioCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add runs the table's constraints. A row whose qFundCode and HedgeCurrency pair
            ''' already exists, or a row that already belongs to a table, causes an exception and
            ''' the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDerCurHedgeRatioCalsavoRow(ByVal row As aaDerCurHedgeRatioCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one step. The four arguments go into the columns in the
            ''' order they were created, so a call with "F1", "EUR", 0.25 and 0.75 fills qFundCode,
            ''' HedgeCurrency, MinHedgeRatio and MaxHedgeRatio in that order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDerCurHedgeRatioCalsavoRow(ByVal qFundCode As String, ByVal HedgeCurrency As String, ByVal MinHedgeRatio As Double, ByVal MaxHedgeRatio As Double) As aaDerCurHedgeRatioCalsavoRow
                Dim rowaaDerCurHedgeRatioCalsavoRow As aaDerCurHedgeRatioCalsavoRow = CType(Me.NewRow,aaDerCurHedgeRatioCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, HedgeCurrency, MinHedgeRatio, MaxHedgeRatio}
                ' Each value is checked against its column here. "EURO" has 4 characters and
                ' breaks the 3-character limit on HedgeCurrency, so it raises an exception before
                ' the row is added.
                rowaaDerCurHedgeRatioCalsavoRow.ItemArray = columnValuesArray
                ' This is where the uniqueness check on the pair happens. A duplicate raises an
                ' exception, and the row is then left detached.
                Me.Rows.Add(rowaaDerCurHedgeRatioCalsavoRow)
                Return rowaaDerCurHedgeRatioCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key. The values must be given in key order, qFundCode
            ''' first, and the result is Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeHedgeCurrency(ByVal qFundCode As String, ByVal HedgeCurrency As String) As aaDerCurHedgeRatioCalsavoRow
                ' Rows.Find uses the primary key set up by the unique constraint in InitClass.
                ' String matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFundCode, HedgeCurrency}),aaDerCurHedgeRatioCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure into an instance made by CreateInstance.
                ' InitVars then points the copy's column fields at the copy's own columns, not at
                ' this table's.
                Dim cln As aaDerCurHedgeRatioCalsavoDataTable = CType(MyBase.Clone,aaDerCurHedgeRatioCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations such as Clone produce this typed class rather than a plain
                ' DataTable.
                Return New aaDerCurHedgeRatioCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnHedgeCurrency = MyBase.Columns("HedgeCurrency")
                Me.columnMinHedgeRatio = MyBase.Columns("MinHedgeRatio")
                Me.columnMaxHedgeRatio = MyBase.Columns("MaxHedgeRatio")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls fixes the column order, which ItemArray in
                ' AddaaDerCurHedgeRatioCalsavoRow depends on.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnHedgeCurrency = New Global.System.Data.DataColumn("HedgeCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHedgeCurrency)
                Me.columnMinHedgeRatio = New Global.System.Data.DataColumn("MinHedgeRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinHedgeRatio)
                Me.columnMaxHedgeRatio = New Global.System.Data.DataColumn("MaxHedgeRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxHedgeRatio)
                ' The last argument, true, makes this pair the table's primary key.
                ' FindByqFundCodeHedgeCurrency depends on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnHedgeCurrency}, true))
                ' Neither key column accepts DBNull, so every row must carry both parts of its
                ' key.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnHedgeCurrency.AllowDBNull = false
                Me.columnHedgeCurrency.MaxLength = 3
                ' Both ratios are required as well, which is why the typed Add function takes all
                ' four values.
                Me.columnMinHedgeRatio.AllowDBNull = false
                Me.columnMaxHedgeRatio.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDerCurHedgeRatioCalsavoRow() As aaDerCurHedgeRatioCalsavoRow
                ' The row stays detached until it is passed to AddaaDerCurHedgeRatioCalsavoRow.
                Return CType(Me.NewRow,aaDerCurHedgeRatioCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow create the typed row, which the casts in
                ' NewaaDerCurHedgeRatioCalsavoRow and AddaaDerCurHedgeRatioCalsavoRow rely on.
                Return New aaDerCurHedgeRatioCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, for example when it builds arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDerCurHedgeRatioCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain RowChanged event fire before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate avoids creating event arguments when nobody has
                ' subscribed. The cast of e.Row works because every row in this table is created
                ' through NewRowFromBuilder.
                If (Not (Me.aaDerCurHedgeRatioCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDerCurHedgeRatioCalsavoRowChanged(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a proposed change takes effect. The action in the event arguments
                ' says whether it is an add, a change or a commit.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerCurHedgeRatioCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerCurHedgeRatioCalsavoRowChanging(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires, the row's state is Deleted. Handlers should read values
                ' through the Original version rather than the Current version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerCurHedgeRatioCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerCurHedgeRatioCalsavoRowDeleted(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Both the plain handlers and the typed handlers run before the deletion is
                ' applied.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerCurHedgeRatioCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerCurHedgeRatioCalsavoRowDeleting(Me, New aaDerCurHedgeRatioCalsavoRowChangeEvent(CType(e.Row,aaDerCurHedgeRatioCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerCurHedgeRatioCalsavoRow(ByVal row As aaDerCurHedgeRatioCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once. The row is
                ' therefore gone from the collection and no longer kept as a pending deletion,
                ' which is unlike Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance supplies the namespace and the full schema. No data from
                ' any live DataSet is involved.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of 0 and an unbounded MaxOccurs let the inline schema part be absent
                ' or repeated. Lax processing validates it only where a definition is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 requires the diffgram element, which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values record the DataSet namespace and the table type name,
                ' so the serialized XML can be matched back to this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerCurHedgeRatioCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the target namespace, each one is
                ' compared byte by byte with the DataSet schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and every candidate is
                        ' compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate, so bytes from an earlier,
                            ' longer schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte scan
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until the end or the first byte
                                ' that differs. If two 1200-byte schemas differ at byte 400, s1
                                ' stops at position 401, which is short of 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is reused and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both memory streams
                        ' are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached only when there is no candidate for the namespace or no identical
                ' candidate, so the DataSet schema is added to the set here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFwdCurveHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFwdCurveHstRow)
            
            ''' <summary>
            ''' Each column field below is set while the table is built or bound again by InitVars.
            ''' The matching Column properties return these fields.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnqCurrencyPair As Global.System.Data.DataColumn
            
            Private columnDay As Global.System.Data.DataColumn
            
            Private columnSource As Global.System.Data.DataColumn
            
            Private columnBid As Global.System.Data.DataColumn
            
            Private columnOffer As Global.System.Data.DataColumn
            
            Private columnBidCPDelta As Global.System.Data.DataColumn
            
            Private columnBidSLDelta As Global.System.Data.DataColumn
            
            Private columnOfferCPDelta As Global.System.Data.DataColumn
            
            Private columnOfferSLDelta As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' A new empty table gets its fixed name. InitClass then runs between BeginInit and
                ' EndInit, so the columns and constraints are set up as one initialization step.
                MyBase.New
                Me.TableName = "aaDORDAVIOFwdCurveHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides the DataSet value. When it does not, this table keeps taking them from
                ' its own DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names. A table set to fr-FR inside a
                ' DataSet set to en-US therefore copies fr-FR.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison to the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitClass is
                ' skipped, and only InitVars runs to bind the fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These accessors return the cached fields directly. They never search by name, so
            ''' they reflect whatever InitClass or InitVars last bound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDay
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OfferColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOffer
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BidCPDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBidCPDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BidSLDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBidSLDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OfferCPDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOfferCPDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OfferSLDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOfferSLDelta
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked deleted but not yet accepted.
            ''' Browsable(false) hides it from design-time property lists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index must be from 0 to Count minus 1, otherwise Rows throws. The cast always
            ''' succeeds because this table creates only aaDORDAVIOFwdCurveHstRow rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFwdCurveHstRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOFwdCurveHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events for this table, which take the same handler shape as the first table's
            ''' events, with the typed row and its action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFwdCurveHstRowChanging As aaDORDAVIOFwdCurveHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFwdCurveHstRowChanged As aaDORDAVIOFwdCurveHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFwdCurveHstRowDeleting As aaDORDAVIOFwdCurveHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFwdCurveHstRowDeleted As aaDORDAVIOFwdCurveHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
