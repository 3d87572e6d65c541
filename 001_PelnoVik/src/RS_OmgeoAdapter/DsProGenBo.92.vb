' Holds part of a typed DataSet: row creation, change events and the XML schema hook for the
' spUpdateMstByEventID table, and the whole typed table for a second table with a required
' qFundCode string and a required NAV decimal. Rows are never built directly. NewRow calls the
' NewRowFromBuilder override, so each row is already the typed row class and the casts elsewhere
' succeed. Each OnRow override lets DataTable do its own work first, then raises the matching
' typed event only when a handler is attached. The public constructor creates the columns through
' InitClass. The serialization constructor and Clone only look the existing columns up again
' through InitVars, so the column fields and the column layout must stay in step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUpdateMstByEventIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateMstByEventIDRow)
        
        ''' <summary>
        ''' Returns a detached typed row with the table's column defaults. It is not in Rows until
        ''' it is added, so filling it in raises no row events and checks no constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUpdateMstByEventIDRow() As spUpdateMstByEventIDRow
            Return CType(Me.NewRow,spUpdateMstByEventIDRow)
        End Function
        
        ''' <summary>
        ''' Called by DataTable.NewRow and by row loading, which makes every row in this table a
        ''' spUpdateMstByEventIDRow. If this returned a plain DataRow, the cast in
        ''' NewspUpdateMstByEventIDRow and in the event raisers would throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUpdateMstByEventIDRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to DataTable so that arrays of rows it builds internally use
        ''' the same type NewRowFromBuilder produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUpdateMstByEventIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so DataTable's own RowChanged listeners run before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is Nothing while no handler is attached, so
            ' the typed argument object is only allocated when someone is listening.
            If (Not (Me.spUpdateMstByEventIDRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowChanged(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first; an exception thrown by any RowChanging listener stops the
            ' change before the typed event is raised.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdateMstByEventIDRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowChanging(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state. Handlers of the typed event
            ' can still use the row object, but reading its current values is not allowed.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdateMstByEventIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowDeleted(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the deletion is applied, so handlers still see the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdateMstByEventIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdateMstByEventIDRowDeleting(Me, New spUpdateMstByEventIDRowChangeEvent(CType(e.Row,spUpdateMstByEventIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUpdateMstByEventIDRow(ByVal row As spUpdateMstByEventIDRow)
            ' Rows.Remove takes the row out of the collection entirely, rather than marking it
            ' Deleted, so a later adapter update sends no delete for it. Passing a row that is not
            ' in this table makes the collection throw.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its namespace and its serializable schema,
            ' which every instance produces alike.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how the schema object model writes an
            ' unbounded wildcard, so the inline schema part may be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, which is the format DataSet uses when it
            ' writes its rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue makes the attribute a constant in the produced schema, tying the type to
            ' this dataset's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUpdateMstByEventIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is the item that may be added to xs. Everything below only
            ' decides whether an equal copy is already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Without this check, reaching the Add below for a namespace that already holds an
            ' identical schema would register it twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both sides are written to memory streams so schemas are compared by their
                ' serialized bytes rather than by object identity.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so each one is tried in
                    ' turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate. Truncating it first keeps bytes from
                        ' an earlier, longer schema from staying in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; for example, a 500-byte
                        ' dataset schema is never read against a 480-byte candidate.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their ends after Write, so they are rewound
                            ' before reading byte by byte.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, and the loop stops at the
                            ' first unequal pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An equal schema is already registered, so the type is returned
                                ' without adding anything to xs.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This Finally also runs on the early Return above, so the memory streams are
                    ' closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had nothing in this namespace or no candidate matched. The dataset
            ' schema is then added so the returned type's references can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)
        
        ''' <summary>
        ''' The column fields are filled by InitClass in the public constructor, or by InitVars
        ''' after deserialization or Clone. Until then they are Nothing, and the typed row accessors
        ''' depend on them.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns exist. BeginInit and EndInit wrap InitClass so
            ' that column setup is treated as one initialization step.
            MyBase.New
            Me.TableName = "pLorvoVexNavTwrrHst_BloombergAIM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. A table that merely inherits the dataset setting therefore
            ' keeps inheriting it, instead of being fixed to a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their names (ToString), so two CultureInfo objects for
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this from designer property grids. The value is simply
        ''' Rows.Count, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexNavTwrrHst_BloombergAIMRow
            Get
                Return CType(Me.Rows(index),pLorvoVexNavTwrrHst_BloombergAIMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the OnRow overrides below, each right after the
        ''' matching DataTable event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanging As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowChanged As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleting As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexNavTwrrHst_BloombergAIMRowDeleted As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexNavTwrrHst_BloombergAIMRow(ByVal qFundCode As String, ByVal NAV As Decimal) As pLorvoVexNavTwrrHst_BloombergAIMRow
            Dim rowpLorvoVexNavTwrrHst_BloombergAIMRow As pLorvoVexNavTwrrHst_BloombergAIMRow = CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
            ' The array order must match the order InitClass adds the columns: qFundCode first,
            ' then NAV.
            Dim columnValuesArray() As Object = New Object() {qFundCode, NAV}
            ' The values are checked against the columns as they are assigned, so a qFundCode
            ' longer than 15 characters is rejected here, before the row is added.
            rowpLorvoVexNavTwrrHst_BloombergAIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexNavTwrrHst_BloombergAIMRow)
            Return rowpLorvoVexNavTwrrHst_BloombergAIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, which is why the cast to the
            ' typed table succeeds. InitVars then points the column fields at the clone's own
            ' columns, so typed access on the clone does not reach into this table.
            Dim cln As pLorvoVexNavTwrrHst_BloombergAIMDataTable = CType(MyBase.Clone,pLorvoVexNavTwrrHst_BloombergAIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overridden so that DataTable methods that create a new table of the same kind, such
            ' as Clone, produce this typed class rather than a plain DataTable.
            Return New pLorvoVexNavTwrrHst_BloombergAIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnNAV = MyBase.Columns("NAV")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Both columns map to XML elements. Their order here fixes the ItemArray order used by
            ' the Add overload that takes values.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            ' Neither column accepts DBNull, and qFundCode is limited to 15 characters. Rows
            ' breaking these rules are refused by DataTable rather than stored.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnNAV.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexNavTwrrHst_BloombergAIMRow() As pLorvoVexNavTwrrHst_BloombergAIMRow
            ' Like the other NewRow wrapper, this returns a detached typed row. Its required
            ' columns must be filled before it is added, or the null checks reject it.
            Return CType(Me.NewRow,pLorvoVexNavTwrrHst_BloombergAIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes every row of this table the typed row class, which the casts in Item and in
            ' the event raisers depend on.
            Return New pLorvoVexNavTwrrHst_BloombergAIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexNavTwrrHst_BloombergAIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, after the base DataTable
            ' event has run.
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanged(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown from a RowChanging handler, including this typed event's
            ' handlers, cancels the change that was in progress.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowChanging(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already marked Deleted here, so handlers can identify it but cannot read
            ' its current column values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleted(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row still holds its values, the last point where handlers can read
            ' them before deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexNavTwrrHst_BloombergAIMRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexNavTwrrHst_BloombergAIMRowDeleting(Me, New pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent(CType(e.Row,pLorvoVexNavTwrrHst_BloombergAIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexNavTwrrHst_BloombergAIMRow(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow)
            ' Removes the row from the collection outright instead of marking it Deleted, so no
            ' deletion remains for a later update to send. A row not in this table causes an
            ' exception.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
