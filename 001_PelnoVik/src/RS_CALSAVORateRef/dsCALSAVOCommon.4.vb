' Defines the column layout, typed row creation, change notifications and XML schema hook for two
' in-memory tables held in the dsCALSAVOCommon DataSet: a state table keyed on qStateID plus
' qCountryID, and a currency lookup keyed on qCurrencyCode. Columns are built once in InitClass
' and kept in private fields that the typed column properties return; the currency table rebinds
' those fields through InitVars whenever its columns come from elsewhere, as after deserialization
' or Clone. Rows come from NewRow, which the base table routes to NewRowFromBuilder so that each
' row is of the typed row class. Each of the four base row events is passed on as a typed event
' after the base handlers run. GetTypedTableSchema returns the XML schema type for a table and
' adds the DataSet's schema to the caller's schema set unless a byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOStateCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOStateCalsavoRow)
            
            ''' <summary>
            ''' Builds the five columns in a fixed order, which also fixes the order of values in
            ''' ItemArray. It then adds a unique constraint over qStateID and qCountryID together,
            ''' so a given qStateID may appear once per qCountryID but not twice under the same one.
            ''' Every column rejects DBNull, and each string column gets a MaxLength, so a
            ''' six-character qStateID is refused when it is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStateID = New Global.System.Data.DataColumn("qStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStateID)
                Me.columnStateName = New Global.System.Data.DataColumn("StateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStateName)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' KeyInDate is the only non-string column; below it is made required but is given
                ' no length limit.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this pair the table's primary key, which Rows.Find uses;
                ' adding a second row with qStateID "A" and qCountryID "B" when one already exists
                ' raises a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStateID, Me.columnqCountryID}, true))
                ' The key columns would reject nulls anyway through the primary key; the following
                ' lines also make StateName, KeyInDate and KeyInBy required, so all five must be
                ' filled before a row is added.
                Me.columnqStateID.AllowDBNull = false
                Me.columnqStateID.MaxLength = 5
                Me.columnStateName.AllowDBNull = false
                Me.columnStateName.MaxLength = 50
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.MaxLength = 2
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns; it is not in Rows until it is
            ''' added, and adding it while any column still holds DBNull raises an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOStateCalsavoRow() As aaDORDAVIOStateCalsavoRow
                ' The cast cannot fail because the base NewRow obtains its row from
                ' NewRowFromBuilder below.
                Return CType(Me.NewRow,aaDORDAVIOStateCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a row, both from NewRow and when loading
            ''' data, so every row it holds is an aaDORDAVIOStateCalsavoRow and the typed casts in
            ''' the events hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOStateCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, matching the class built in
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOStateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event see the
                ' change before the typed event does. The typed event is raised only when it has
                ' subscribers; aaDORDAVIOStateCalsavoRowChangedEvent is the delegate behind it.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOStateCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStateCalsavoRowChanged(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before an add or change is committed; the base handlers come first, then the
            ''' typed event only if it has subscribers. An exception thrown by either handler
            ''' propagates to the caller, and the change does not take effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOStateCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStateCalsavoRowChanging(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked Deleted; the row handed to handlers is in that state, so
            ''' reading its current values raises an error and only its Original version is
            ''' readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOStateCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStateCalsavoRowDeleted(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the deletion takes effect, so handlers can still read the row's current
            ''' values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOStateCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOStateCalsavoRowDeleting(Me, New aaDORDAVIOStateCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOStateCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ''' Deleted, so no pending delete remains for it; the row's own Delete method is what
            ''' leaves a Deleted row behind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOStateCalsavoRow(ByVal row As aaDORDAVIOStateCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type that XML serialization uses for this table. Its content is
            ''' zero or more XML Schema elements followed by one diffgram element, and it carries
            ''' fixed namespace and tableTypeName attributes. As a side effect it makes sure the
            ''' whole DataSet schema is in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A separate DataSet instance is created here only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                ' This wildcard admits inline schema elements: zero to unbounded of them,
                ' validated loosely (Lax) so that unknown content is not rejected.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' This second wildcard is for the DataSet diffgram element; MaxOccurs is left at
                ' its default of 1, so together with MinOccurs 1 exactly one such element is
                ' expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the value to the DataSet's Namespace lets a reader of the schema tell
                ' which DataSet the table type belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOStateCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison is done only when xs already holds schemas for the same target
                ' namespace. A stored schema counts as the same only if its serialized bytes equal
                ' dsSchema's. For example, if dsSchema writes 1200 bytes and a stored schema
                ' writes 1200 identical bytes, the method returns without adding anything, while a
                ' stored schema of 1201 bytes is passed over at the length test without being
                ' read.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write makes sure no bytes from a longer
                            ' earlier candidate remain and inflate the length being compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and the loop stops at the first
                                ' differing byte or at the end of s1; because the lengths are
                                ' equal, reaching the end of s1 means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' On a match, returning here keeps xs from holding the same schema
                                ' twice; the Finally block still runs and closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every exit path, including the early
                        ' return and any exception thrown while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them matched byte for
                ' byte, so the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOCurrencyCalsavoLookUpRow)
            
            ''' <summary>
            ''' These two fields back the column properties. InitClass sets them on new tables, and
            ''' InitVars sets them after deserialization or Clone, so they must be rebound whenever
            ''' the column collection is replaced.
            ''' </summary>
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnCurrencyName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and then creates its columns and key inside the BeginInit and
            ''' EndInit pair that DataTable provides for component initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOCurrencyCalsavoLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing untyped table and creates no
            ''' columns. CaseSensitive, Locale and Namespace are copied only when they differ from
            ''' the owning DataSet's, so settings that matched keep being inherited from whichever
            ''' DataSet this table joins. table.DataSet is read in each comparison, so the source
            ''' table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name rather than by reference, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from serialized data, so only the cached
            ''' fields need rebinding; running InitClass here would try to add columns whose names
            ''' are already taken.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrencyName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides the property from designers; the count includes rows that are
            ''' marked Deleted but not yet accepted.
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
            ''' Indexes Rows from zero; an index outside 0 to Count - 1 raises the collection's
            ''' error, and rows marked Deleted are returned as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOCurrencyCalsavoLookUpRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOCurrencyCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are the typed versions of the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events. Visual Basic gives each event a hidden field named with an Event
            ''' suffix, which the overrides below test for Nothing before raising it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOCurrencyCalsavoLookUpRowChanging As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOCurrencyCalsavoLookUpRowChanged As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOCurrencyCalsavoLookUpRowDeleting As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOCurrencyCalsavoLookUpRowDeleted As paaDORDAVIOCurrencyCalsavoLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table and not added yet; a row from another
            ''' table, one that is already added, or one whose qCurrencyCode is already present
            ''' raises an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal row As paaDORDAVIOCurrencyCalsavoLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The values go into ItemArray in column order,
            ''' qCurrencyCode then CurrencyName, so the argument order matters. For example, ("EUR",
            ''' "Euro") adds a row that FindByqCurrencyCode("EUR") returns afterwards, and a second
            ''' call with "EUR" breaks the unique key, so that row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal qCurrencyCode As String, ByVal CurrencyName As String) As paaDORDAVIOCurrencyCalsavoLookUpRow
                Dim rowpaaDORDAVIOCurrencyCalsavoLookUpRow As paaDORDAVIOCurrencyCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOCurrencyCalsavoLookUpRow)
                Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName}
                rowpaaDORDAVIOCurrencyCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOCurrencyCalsavoLookUpRow)
                Return rowpaaDORDAVIOCurrencyCalsavoLookUpRow
            End Function
            
            ''' <summary>
            ''' Searches on the primary key set in InitClass and returns Nothing when no row has
            ''' that code; string matching follows the table's CaseSensitive setting, so with it off
            ''' "eur" finds "EUR".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As paaDORDAVIOCurrencyCalsavoLookUpRow
                Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),paaDORDAVIOCurrencyCalsavoLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance obtained from CreateInstance, so
            ''' the cast holds; InitVars then points the copy's cached fields at its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIOCurrencyCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOCurrencyCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a fresh table of the same kind, as in
            ''' Clone, so copies stay of this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOCurrencyCalsavoLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name; if no column has that name, the field becomes Nothing
            ''' instead of raising an error, and the matching column property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnCurrencyName = MyBase.Columns("CurrencyName")
            End Sub
            
            ''' <summary>
            ''' Creates two required string columns in a fixed order. qCurrencyCode is the primary
            ''' key, so it is non-null, at most three characters long and distinct across rows,
            ''' while CurrencyName may be up to 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyName)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
                Me.columnqCurrencyCode.AllowDBNull = false
                ' Constraint1 already makes this column unique; setting Unique here only restates
                ' that.
                Me.columnqCurrencyCode.Unique = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCurrencyName.AllowDBNull = false
                Me.columnCurrencyName.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The new row is detached and both columns start as DBNull, so both must be set before
            ''' it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOCurrencyCalsavoLookUpRow() As paaDORDAVIOCurrencyCalsavoLookUpRow
                Return CType(Me.NewRow,paaDORDAVIOCurrencyCalsavoLookUpRow)
            End Function
            
            ''' <summary>
            ''' Plays the same role as in the state table: every row created or loaded here is a
            ''' paaDORDAVIOCurrencyCalsavoLookUpRow, which the typed casts depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOCurrencyCalsavoLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOCurrencyCalsavoLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, and the typed event is raised only when
                ' paaDORDAVIOCurrencyCalsavoLookUpRowChanged has subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOCurrencyCalsavoLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowChanged(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before an add or change is committed, base handlers first; an exception from
            ''' any handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOCurrencyCalsavoLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowChanging(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After this runs the row is in the Deleted state, so typed handlers can read only its
            ''' Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOCurrencyCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowDeleted(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row's current values are still readable, before the deletion is
            ''' applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOCurrencyCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOCurrencyCalsavoLookUpRowDeleting(Me, New paaDORDAVIOCurrencyCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOCurrencyCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright rather than marking it Deleted, just as the state table's
            ''' remove does, so no pending deletion is kept for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOCurrencyCalsavoLookUpRow(ByVal row As paaDORDAVIOCurrencyCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
