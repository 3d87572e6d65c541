' Defines a typed DataSet with two nested tables whose rows are strongly typed. Each table builds
' its columns and constraints in InitClass and later rebinds its column fields by name in InitVars
' after a clone or deserialization. The grouping table adds, finds and removes rows. It turns the
' base row events into typed events and publishes an XML schema description for serialization. The
' payment-mode table has the constructors, the typed column accessors, a row count, an indexer and
' typed change events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFinGroupingCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGroupingCalsavoRow)
        
        ''' <summary>
        ''' Appends a row that was built beforehand, normally with
        ''' NewaaDORDAVIOFinGroupingCalsavoRow. A row owned by another table is rejected with an
        ''' ArgumentException. The table's constraints are checked here, so a repeated qRptGrpID
        ''' raises a ConstraintException and a missing required value raises a
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from five values and appends it in one call. The parameter order must match
        ''' the column order that InitClass creates. For example, passing "G01", "Sales", Today,
        ''' "admin", "X" fills ordinals 0 to 4 in that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFinGroupingCalsavoRow(ByVal qRptGrpID As String, ByVal RptGrpDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal IslamDesc As String) As aaDORDAVIOFinGroupingCalsavoRow
            Dim rowaaDORDAVIOFinGroupingCalsavoRow As aaDORDAVIOFinGroupingCalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
            ' The array positions map to column ordinals, so reordering the Columns.Add calls in
            ' InitClass without reordering this array would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qRptGrpID, RptGrpDesc, KeyInDate, KeyInBy, IslamDesc}
            ' Assigning ItemArray converts and checks each value against its column's type and
            ' MaxLength. An 11-character qRptGrpID therefore fails here, before the row is added.
            rowaaDORDAVIOFinGroupingCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOFinGroupingCalsavoRow)
            Return rowaaDORDAVIOFinGroupingCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass registers qRptGrpID as the primary key. When no
        ''' row matches, Find returns Nothing and the cast passes Nothing through to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRptGrpID(ByVal qRptGrpID As String) As aaDORDAVIOFinGroupingCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qRptGrpID}),aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new instance obtained through CreateInstance.
            ' The typed column fields of that copy are still Nothing at this point.
            Dim cln As aaDORDAVIOFinGroupingCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGroupingCalsavoDataTable)
            ' Without InitVars, the clone's column fields would stay Nothing even though the
            ' columns themselves exist.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new table of the same kind, for
        ''' example during Clone. Returning the typed class keeps clones and copies castable to
        ''' aaDORDAVIOFinGroupingCalsavoDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFinGroupingCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns that already exist instead of creating them. Each string must equal the
        ''' name used in InitClass, or the matching field silently becomes Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
            Me.columnRptGrpDesc = MyBase.Columns("RptGrpDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnIslamDesc = MyBase.Columns("IslamDesc")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns and their rules when the table is first constructed. The order
        ''' of the Columns.Add calls fixes the column ordinals that the value-taking Add overload
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqRptGrpID = New Global.System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnRptGrpDesc = New Global.System.Data.DataColumn("RptGrpDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrpDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnIslamDesc = New Global.System.Data.DataColumn("IslamDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamDesc)
            ' The last argument marks this constraint as the primary key. That setting sets the
            ' table's PrimaryKey and makes FindByqRptGrpID usable.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptGrpID}, true))
            ' A group id is required, unique and at most 10 characters long.
            Me.columnqRptGrpID.AllowDBNull = false
            Me.columnqRptGrpID.Unique = true
            Me.columnqRptGrpID.MaxLength = 10
            ' Every column is required. Only the string columns get a length limit: 50 for each
            ' description and 20 for KeyInBy. KeyInDate is a Date, so it has no length limit.
            Me.columnRptGrpDesc.AllowDBNull = false
            Me.columnRptGrpDesc.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnIslamDesc.AllowDBNull = false
            Me.columnIslamDesc.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already has this table's columns. The row becomes part of
        ''' the table only after it is passed to AddaaDORDAVIOFinGroupingCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFinGroupingCalsavoRow() As aaDORDAVIOFinGroupingCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this override, so every row this table creates is an
        ''' aaDORDAVIOFinGroupingCalsavoRow. The casts in NewaaDORDAVIOFinGroupingCalsavoRow and in
        ''' the event overrides depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFinGroupingCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable so that the rows it creates internally
        ''' use the same type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFinGroupingCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before
        ''' subscribers to the typed event do. The cast of e.Row cannot fail, because this table
        ''' only creates typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanged(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOFinGroupingCalsavoRowChanging(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' When the Deleted event fires, the row is already in the Deleted state, so a handler that
        ''' reads its column values gets a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleted(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOFinGroupingCalsavoRowDeleting(Me, New aaDORDAVIOFinGroupingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGroupingCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row therefore leaves the
        ''' collection with no pending deletion recorded in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFinGroupingCalsavoRow(ByVal row As aaDORDAVIOFinGroupingCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type that describes this table for XML serialization. The type
        ''' is a sequence of two parts: optional schema content from the XML Schema namespace, then
        ''' at least one element from the diffgram namespace. It also carries fixed "namespace" and
        ''' "tableTypeName" attributes. The method also makes sure the DataSet's own schema is
        ''' registered in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema. No data is involved.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the library's way of expressing an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFinGroupingCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this target namespace, each one is compared byte by
            ' byte with the DataSet's schema. A schema that matches exactly is not added a second
            ' time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema, so it is truncated before each
                        ' write. Otherwise bytes from the previous candidate would remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical, so the byte loop runs
                        ' only when the two lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from both streams and stops at the end of
                            ' s1 or at the first difference. For two identical 4-byte streams, s1
                            ' ends at position 4, which equals its length. If the third byte
                            ' differs, s1 stops at position 3 instead, and the loop moves on to
                            ' the next schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and type is returned without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return, so both memory streams are
                    ' closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is missing from xs or when no registered schema matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
        
        ''' <summary>
        ''' Sets the table name and then builds the columns between BeginInit and EndInit. A new
        ''' instance is therefore complete before the caller first uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOPaymentModeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing untyped table but none of its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet, so otherwise the DataSet's values continue to apply. The source table must
        ''' belong to a DataSet, or reading table.DataSet fails with a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two different CultureInfo objects for
            ' the same culture count as equal.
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
        ''' Serialization constructor. The base class restores the columns from the stream, and
        ''' InitVars then binds the typed fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field set by InitClass or InitVars, so the value is Nothing only before
        ''' either of them has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentModeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentModeDesc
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
        
        ''' <summary>
        ''' Returns Rows.Count, which still includes rows that are marked Deleted until changes are
        ''' accepted.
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
        ''' Returns the row at a position in Rows, cast to the typed row class. An index outside the
        ''' range 0 to Count - 1 raises an IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPaymentModeCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOPaymentModeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with the typed row before the row changes, in the same way the grouping table's
        ''' OnRowChanging override raises its own typed event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowChanging As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowChanged As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
