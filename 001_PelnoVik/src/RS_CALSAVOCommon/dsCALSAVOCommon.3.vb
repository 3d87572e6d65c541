' Holds two typed in-memory tables inside a typed DataSet: currency records keyed by a
' three-character code, with rounding settings, a tolerance and entry audit fields, and read-only
' stock code and name pairs. Each table builds its columns in InitClass and keeps references to
' them in fields. After cloning or deserialization, InitVars looks those columns up again by name.
' Rows come from NewRow, which the table routes to its own row type, so the typed Add and New
' methods can cast safely. Base row events are raised again as typed events, and a shared method
' supplies the XML schema for serialization, adding the dataset schema to the schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOCurrencyCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base table's own handling, with the row cast to the
        ''' typed row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOCurrencyCalsavoRowDeleted As aaDORDAVIOCurrencyCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
            ' Adding a row fires the table's change events and enforces the key, non-null and
            ' length rules set in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOCurrencyCalsavoRow(ByVal qCurrencyCode As String, ByVal CurrencyName As String, ByVal qCountryID As String, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal SettTolerance As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCurrencyCalsavoRow
            ' NewRow returns a detached row whose cells are still unset.
            Dim rowaaDORDAVIOCurrencyCalsavoRow As aaDORDAVIOCurrencyCalsavoRow = CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
            ' Values are assigned by position, so this order must match the column order in
            ' InitClass; for example, the fourth value lands in RoundOption and the sixth in
            ' SettTolerance.
            Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName, qCountryID, RoundOption, RoundDecPoint, SettTolerance, KeyInDate, KeyInBy}
            ' Each value is converted to its column's type as it is assigned, so a value that
            ' cannot convert throws here, before the row reaches the table.
            rowaaDORDAVIOCurrencyCalsavoRow.ItemArray = columnValuesArray
            ' The unique and non-null rules on qCurrencyCode are checked when the row joins the
            ' table, so adding a second row with an existing code throws and leaves the table
            ' unchanged.
            Me.Rows.Add(rowaaDORDAVIOCurrencyCalsavoRow)
            Return rowaaDORDAVIOCurrencyCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As aaDORDAVIOCurrencyCalsavoRow
            ' The constraint built in InitClass is flagged as the primary key, so this searches on
            ' qCurrencyCode alone and returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone gets its new instance from CreateInstance and copies the schema into
            ' it, so the cast holds, but the clone's column fields must still be pointed at the
            ' clone's own columns.
            Dim cln As aaDORDAVIOCurrencyCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCurrencyCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce this typed table rather than a plain
            ' DataTable.
            Return New aaDORDAVIOCurrencyCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so if a name in InitClass changes and the matching string
            ' here does not, the field is left as Nothing.
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnCurrencyName = MyBase.Columns("CurrencyName")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnSettTolerance = MyBase.Columns("SettTolerance")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the positional ItemArray in the typed Add
            ' overload relies on, and MappingType.Element makes each one serialize as an XML child
            ' element.
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyName)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundOption)
            Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundDecPoint)
            Me.columnSettTolerance = New Global.System.Data.DataColumn("SettTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettTolerance)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The True argument makes this the table's primary key, which FindByqCurrencyCode
            ' searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
            ' Non-null plus unique means every row has a distinct code; with MaxLength 3, a
            ' four-character code is rejected.
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.Unique = true
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnCurrencyName.AllowDBNull = false
            Me.columnCurrencyName.MaxLength = 50
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            ' Every column in this table is non-null, so all eight values must be set before a row
            ' can be added.
            Me.columnRoundOption.AllowDBNull = false
            Me.columnRoundDecPoint.AllowDBNull = false
            Me.columnSettTolerance.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOCurrencyCalsavoRow() As aaDORDAVIOCurrencyCalsavoRow
            ' The row is detached and its cells are unset, so it needs every non-null column
            ' filled before AddaaDORDAVIOCurrencyCalsavoRow(row) will accept it.
            Return CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through this method, which is why the casts to aaDORDAVIOCurrencyCalsavoRow after
            ' NewRow succeed.
            Return New aaDORDAVIOCurrencyCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type its rows are, matching what NewRowFromBuilder
            ' creates.
            Return GetType(aaDORDAVIOCurrencyCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler raises the standard RowChanged event first, so the typed event
            ' reaches its subscribers afterwards.
            MyBase.OnRowChanged(e)
            ' Tests the event's backing delegate so that no event-argument object is built when
            ' nobody is listening.
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowChangedEvent) Is Nothing) Then
                ' The row is passed already cast to the typed row, and e.Action says what
                ' happened, such as Add, Change or Commit.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanged(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but it runs before the action completes, so handlers
            ' see the row before the change takes effect.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanging(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs, the row is deleted and its current values can no longer be
            ' read, so handlers must ask for the original version if they need the old data.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleted(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs while the row can still be read, before it is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOCurrencyCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleting(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
            ' Rows.Remove takes the row out of the table at once, so unlike calling Delete on the
            ' row, no deleted-state row stays behind for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that describes this table for XML serialization: a sequence
            ' of any XML Schema content followed by a required diffgram element, plus fixed
            ' attributes naming the dataset namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance provides both the namespace value and the full dataset
            ' schema used below.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded occurrence count is expressed, so the XML
            ' Schema part may repeat freely and may also be absent.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOCurrencyCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set already holds schemas under the same target namespace, each one is
            ' compared byte by byte with this one so the same schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema's serialized bytes, written once and compared
                    ' against every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is emptied before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different byte lengths cannot match, so the byte loop runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until a byte differs or s1 runs out;
                            ' for two 3-byte streams that differ in the second byte, the loop
                            ' stops with s1.Position at 2, not 3, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set and the method returns without adding
                            ' it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens in Finally so both streams are released on every path,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StockViewDropListDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockViewDropListRow)
        
        ''' <summary>
        ''' Set by InitClass in the public constructor and by InitVars after cloning or
        ''' deserialization; qStockCodeColumn returns it.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, and BeginInit and EndInit wrap the column setup
            ' so the table is built in its initialization mode.
            Me.TableName = "StockViewDropList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings, not columns or rows, and reads table.DataSet, so
            ' the source table must belong to a dataset.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value; otherwise this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' has to look them up by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked deleted whose deletion has not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockViewDropListRow
            Get
                ' The index is a position in Rows, not a key; values outside 0 to Count-1 throw
                ' from the rows collection.
                Return CType(Me.Rows(index),StockViewDropListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowChanging As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowChanged As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowDeleting As StockViewDropListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StockViewDropListRowDeleted As StockViewDropListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddStockViewDropListRow(ByVal row As StockViewDropListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddStockViewDropListRow(ByVal qStockCode As String, ByVal StockName As String) As StockViewDropListRow
            Dim rowStockViewDropListRow As StockViewDropListRow = CType(Me.NewRow,StockViewDropListRow)
            ' Values go in InitClass column order: qStockCode first, then StockName.
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName}
            ' Both columns are read-only once a row is in the table, so values can only be set
            ' here, while the row is still detached.
            rowStockViewDropListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockViewDropListRow)
            Return rowStockViewDropListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As in the currency table, the clone's column fields must be pointed at the clone's
            ' own columns before it is returned.
            Dim cln As StockViewDropListDataTable = CType(MyBase.Clone,StockViewDropListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets Clone and other base operations create this typed table.
            Return New StockViewDropListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Same name-based lookup as the currency table: a renamed column leaves its field as
            ' Nothing.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' No key, unique or non-null rule is set for this table, so duplicate codes and empty
            ' cells are accepted; only length limits and read-only status apply.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            ' ReadOnly blocks edits to rows already in the table, so values must be set before the
            ' row is added.
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewStockViewDropListRow() As StockViewDropListRow
            ' The row is detached; because both columns become read-only once it is added, fill it
            ' before passing it to AddStockViewDropListRow.
            Return CType(Me.NewRow,StockViewDropListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through this method, so the casts to StockViewDropListRow in the New and
            ' Add methods succeed.
            Return New StockViewDropListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Matches the row type that NewRowFromBuilder creates.
            Return GetType(StockViewDropListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The standard RowChanged event fires first, then the typed event, which is raised
            ' only when it has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.StockViewDropListRowChangedEvent) Is Nothing) Then
                RaiseEvent StockViewDropListRowChanged(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the action completes, after the base class's RowChanging handling,
            ' with the row cast to StockViewDropListRow.
            MyBase.OnRowChanging(e)
            If (Not (Me.StockViewDropListRowChangingEvent) Is Nothing) Then
                RaiseEvent StockViewDropListRowChanging(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
