' Strongly typed DataTable classes nested in the DsProGenUp DataSet. The first table holds one row
' per fund code, which is unique and non-null, together with a base fund code and who keyed the
' row in and when. The second table holds a value date, a fund code and a settle date, followed by
' unit and dollar amount columns. Cached DataColumn fields are filled either when the schema is
' built in InitClass or, after deserialization or Clone, by looking the columns up by name in
' InitVars. Typed add, find and remove methods wrap the Rows collection, and the row-event
' overrides re-raise each base event as a typed event. GetTypedTableSchema supplies the XML
' schema, adding the dataset schema to a schema set unless a matching one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingMultiClassCalsavoDataTable
        Inherits TypedTableBase(Of BoAAAUPricingMultiClassCalsavoRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each of the three settings is copied only when the source table differs from its
            ' DataSet. When they match, the property is left unset here, so this table can keep
            ' following the owning DataSet's value instead of being pinned to a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, so two different CultureInfo
            ' objects with the same name count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars must
            ' then bind the cached column fields to those restored columns by name; without it,
            ' every ...Column property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached field as is and do no lookup by name, so callers
        ''' can read values with a DataColumn, as in row(table.qFundCodeColumn).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseFundCodeColumn() As DataColumn
            Get
                Return Me.columnBaseFundCode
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows that are marked Deleted but not yet removed by
                ' AcceptChanges, so Count can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingMultiClassCalsavoRow
            Get
                ' An index outside 0 to Count - 1 makes Rows(index) throw IndexOutOfRangeException
                ' before the cast runs.
                Return CType(Me.Rows(index),BoAAAUPricingMultiClassCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events fire from the OnRow... overrides below, each after the matching
        ''' untyped DataTable event has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingMultiClassCalsavoRowChanging As BoAAAUPricingMultiClassCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingMultiClassCalsavoRowChanged As BoAAAUPricingMultiClassCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingMultiClassCalsavoRowDeleting As BoAAAUPricingMultiClassCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingMultiClassCalsavoRowDeleted As BoAAAUPricingMultiClassCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingMultiClassCalsavoRow(ByVal row As BoAAAUPricingMultiClassCalsavoRow)
            ' The row must come from NewBoAAAUPricingMultiClassCalsavoRow on this table. Rows.Add
            ' throws if the row already belongs to a table, if its qFundCode duplicates one
            ' already present (ConstraintException), or if a non-null column is still DBNull.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingMultiClassCalsavoRow(ByVal qFundCode As String, ByVal BaseFundCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAUPricingMultiClassCalsavoRow
            Dim rowBoAAAUPricingMultiClassCalsavoRow As BoAAAUPricingMultiClassCalsavoRow = CType(Me.NewRow,BoAAAUPricingMultiClassCalsavoRow)
            ' Values are assigned by position, so their order must match the column order set in
            ' InitClass. For example, ("F1", "B1", today, "clerk") puts "F1" in qFundCode, "B1" in
            ' BaseFundCode, today in KeyInDate and "clerk" in KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qFundCode, BaseFundCode, KeyInDate, KeyInBy}
            ' Setting ItemArray checks each value against its column. A 16-character qFundCode
            ' exceeds MaxLength 15 and throws here, and a KeyInDate that cannot be converted to
            ' Date also fails, in both cases before the row is added.
            rowBoAAAUPricingMultiClassCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAUPricingMultiClassCalsavoRow)
            Return rowBoAAAUPricingMultiClassCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCode(ByVal qFundCode As String) As BoAAAUPricingMultiClassCalsavoRow
            ' Rows.Find searches the primary key, which InitClass sets to qFundCode through
            ' Constraint1. It returns Nothing when no row has that code. The code is matched
            ' according to the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qFundCode}),BoAAAUPricingMultiClassCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ' then rebinds the cached fields by name to the clone's own columns, so the clone's
            ' typed properties never refer to another table's columns.
            Dim cln As BoAAAUPricingMultiClassCalsavoDataTable = CType(MyBase.Clone,BoAAAUPricingMultiClassCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy call this to obtain a new table of this typed class rather
            ' than a plain DataTable.
            Return New BoAAAUPricingMultiClassCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A column-name lookup returns Nothing when no column has that name, so renaming a
            ' column in InitClass without renaming it here leaves the matching field, and its
            ' property, as Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added sets the ItemArray order that
            ' AddBoAAAUPricingMultiClassCalsavoRow relies on.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnBaseFundCode = New DataColumn("BaseFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFundCode)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this unique constraint the table's primary key on qFundCode,
            ' which is what FindByqFundCode searches.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
            ' With AllowDBNull False on all four columns, a row whose qFundCode, BaseFundCode,
            ' KeyInDate or KeyInBy is DBNull is rejected when it is added to the table.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.Unique = true
            ' MaxLength limits string values: fund codes may have at most 15 characters and
            ' KeyInBy at most 20. A value one character longer throws as soon as it is set.
            ' KeyInDate has no limit because MaxLength applies only to string columns.
            Me.columnqFundCode.MaxLength = 15
            Me.columnBaseFundCode.AllowDBNull = false
            Me.columnBaseFundCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAUPricingMultiClassCalsavoRow() As BoAAAUPricingMultiClassCalsavoRow
            ' The new row is detached. It joins the table only when passed to
            ' AddBoAAAUPricingMultiClassCalsavoRow.
            Return CType(Me.NewRow,BoAAAUPricingMultiClassCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds rows through this, so every row in the table is a
            ' BoAAAUPricingMultiClassCalsavoRow, and the CType casts in Item and the event handlers
            ' depend on that.
            Return New BoAAAUPricingMultiClassCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, so that rows the base table handles
            ' are of the BoAAAUPricingMultiClassCalsavoRow type.
            Return GetType(BoAAAUPricingMultiClassCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' the typed event. The Nothing test skips creating the event-args object when the
            ' typed event has no subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAUPricingMultiClassCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingMultiClassCalsavoRowChanged(Me, New BoAAAUPricingMultiClassCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingMultiClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by a typed Changing handler propagates out of this method, and
            ' the row change it was raised for does not take place.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingMultiClassCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingMultiClassCalsavoRowChanging(Me, New BoAAAUPricingMultiClassCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingMultiClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted fires, the row is in the Deleted state. Handlers reading its
            ' values must ask for DataRowVersion.Original; a plain read throws
            ' DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingMultiClassCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingMultiClassCalsavoRowDeleted(Me, New BoAAAUPricingMultiClassCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingMultiClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires while the row still holds its current values, so handlers can still
            ' read it normally here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingMultiClassCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingMultiClassCalsavoRowDeleting(Me, New BoAAAUPricingMultiClassCalsavoRowChangeEvent(CType(e.Row,BoAAAUPricingMultiClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingMultiClassCalsavoRow(ByVal row As BoAAAUPricingMultiClassCalsavoRow)
            ' Rows.Remove takes the row out of the table completely rather than marking it
            ' Deleted, so no deleted row is left behind for a later update to send to a database.
            ' Use row.Delete when that deletion must be tracked.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type allows any number of elements from the XML Schema
            ' namespace, including none, and requires at least one diffgram element, which is the
            ' shape a serialized DataSet takes.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenUp is created here only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue in MaxOccurs is how XmlSchemaParticle represents an unbounded
            ' number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes are fixed values, so the schema carries the dataset namespace and
            ' the table type name that a reader needs to map the XML back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingMultiClassCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs only when xs has no equal schema for the same
            ' target namespace. Candidates are compared by writing both schemas to memory streams
            ' and comparing the bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written. Otherwise the bytes of
                        ' earlier candidates would remain in the stream and its length would keep
                        ' growing.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so a candidate of a different size is
                        ' skipped without a byte scan. For example, if s1 holds 812 bytes and s2
                        ' holds 790, the loop moves on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The scan reads one byte from each stream per pass and stops at the
                            ' first unequal pair or when s1 reaches its end. Reaching the end
                            ' counts as a match, and the type is returned without adding the
                            ' schema again.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every way out, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for that target namespace or when no candidate
            ' matched, so the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAUPricingInputTrnFinalDataTable
        Inherits TypedTableBase(Of BoAAAUPricingInputTrnFinalRow)
        
        ''' <summary>
        ''' Each field holds one column of this table and is what the matching ...Column property
        ''' returns, which lets callers index rows by DataColumn without a lookup by name.
        ''' </summary>
        Private columnqValDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnUnitsCreated As DataColumn
        
        Private columnUnitsReInvest As DataColumn
        
        Private columnUnitsRedeem As DataColumn
        
        Private columnUnitsBonus As DataColumn
        
        Private columnDollarCreated As DataColumn
        
        Private columnDollarReinvest As DataColumn
        
        Private columnDollarRedeem As DataColumn
        
        Private columnDollarBonus As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnEqualCreditAmt As DataColumn
        
        Private columnEqualCreditUnit As DataColumn
        
        Private columnContRedeemAmt As DataColumn
        
        Private columnContRedeemUnit As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the schema is built. It is the name the owning DataSet
            ' uses to look this table up.
            Me.TableName = "BoAAAUPricingInputTrnFinal"
            ' BeginInit and EndInit bracket the schema setup in InitClass, so the table treats the
            ' column and constraint setup as a single initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other accessors below, this returns the cached field directly, so
        ''' row(table.qValDateColumn) reads the value date without a search by column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As DataColumn
            Get
                Return Me.columnqValDate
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
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As DataColumn
            Get
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReInvestColumn() As DataColumn
            Get
                Return Me.columnUnitsReInvest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsBonusColumn() As DataColumn
            Get
                Return Me.columnUnitsBonus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarCreatedColumn() As DataColumn
            Get
                Return Me.columnDollarCreated
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarReinvestColumn() As DataColumn
            Get
                Return Me.columnDollarReinvest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarRedeemColumn() As DataColumn
            Get
                Return Me.columnDollarRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' This returns whatever column the field was last bound to, so after a Clone or
        ''' deserialization it is correct only once the fields have been rebound by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarBonusColumn() As DataColumn
            Get
                Return Me.columnDollarBonus
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
