' Typed ADO.NET tables nested in the DsProGenBo DataSet, with typed columns, rows and row events
' for a fund-code/decimal result table and XML schema support for each table. The public
' constructor names a table and creates its columns inside BeginInit/EndInit. The serialization
' constructor and Clone call InitVars, which rebinds the cached column fields to columns that
' already exist. Each table's GetTypedTableSchema describes the table to XML serialization and
' adds the DataSet schema to the shared XmlSchemaSet unless a copy whose bytes match is already
' there. Base row notifications are re-raised as typed events once the base handling has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
        
        ''' <summary>
        ''' Returns a complex type whose content is any number of XML Schema elements followed by
        ''' one diffgram element. Two fixed attributes name the DataSet namespace and this table's
        ''' type. As a side effect, xs ends up holding the DataSet schema for that namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is created only to read its Namespace and serializable schema. None of
            ' its tables or rows are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how System.Xml.Schema writes "unbounded", so any
            ' number of inline schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            ' With Lax processing, matching elements are validated only when a schema for them is
            ' available. Otherwise they are accepted as they are.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute whose value is the DataSet's namespace, so the type names the
            ' schema it belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectActiveFundListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is compared byte
            ' by byte with dsSchema so that an equal copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once, outside the loop. Only s2 is refilled for each
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 drops the bytes of the previous candidate, so its length
                        ' reflects only the schema written next.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte loop runs only for candidates of the same serialized length.
                        ' Schemas of different lengths are skipped without being read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first unequal pair or when s1 is exhausted. The loop has an empty
                            ' body because all the work happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add at the end, so the set keeps its
                                ' existing schema for this namespace.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit path: the early Return inside
                    ' the loop, normal completion, or an exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate counted as a match. The
            ' DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexManualJournalTrnSelectExpImpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexManualJournalTrnSelectExpImpRow)
        
        ''' <summary>
        ''' Cached references to this table's columns. InitClass sets them when it creates the
        ''' columns, and InitVars sets them by name lookup after deserialization or cloning.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Decimal column that InitClass marks read-only.
        ''' </summary>
        Private columnmnMJExp As Global.System.Data.DataColumn
        
        Private columnmnImputed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table and then builds its three columns. BeginInit/EndInit bracket InitClass
        ''' so that the column setup is applied as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexManualJournalTrnSelectExpImp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns or rows.
        ''' Reading table.DataSet means table must belong to a DataSet, or this constructor throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting the value instead of
            ' pinning it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name; for example, "en-US" against "en-US" leaves Locale
            ' unset here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then points
        ''' the cached fields at them; without that call the column properties would return Nothing.
        ''' </summary>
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
        Public ReadOnly Property mnMJExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnMJExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnImputedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnImputed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, which counts rows in every row state in the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexManualJournalTrnSelectExpImpRow
            Get
                ' Casts the untyped row to the typed row class. This cast works because
                ' NewRowFromBuilder makes every row of this table that type. An index outside
                ' 0..Count-1 throws from Rows.
                Return CType(Me.Rows(index),pLorvoVexManualJournalTrnSelectExpImpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides below, after the base
        ''' DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanging As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanged As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleting As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleted As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
            ' Adds an existing typed row. The row must be detached and must not already belong to
            ' another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal qFundCode As String, ByVal mnMJExp As Decimal, ByVal mnImputed As Decimal) As pLorvoVexManualJournalTrnSelectExpImpRow
            Dim rowpLorvoVexManualJournalTrnSelectExpImpRow As pLorvoVexManualJournalTrnSelectExpImpRow = CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
            ' The array order must match the column order created in InitClass, because ItemArray
            ' assigns values by position.
            Dim columnValuesArray() As Object = New Object() {qFundCode, mnMJExp, mnImputed}
            rowpLorvoVexManualJournalTrnSelectExpImpRow.ItemArray = columnValuesArray
            ' The column constraints from InitClass, such as non-null qFundCode and its
            ' 15-character limit, apply when the values are assigned and the row is added.
            Me.Rows.Add(rowpLorvoVexManualJournalTrnSelectExpImpRow)
            Return rowpLorvoVexManualJournalTrnSelectExpImpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance.
            Dim cln As pLorvoVexManualJournalTrnSelectExpImpDataTable = CType(MyBase.Clone,pLorvoVexManualJournalTrnSelectExpImpDataTable)
            ' Rebinds the clone's cached fields to the clone's own columns, so they never point at
            ' this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a fresh copy, so that copies stay of this
            ' typed class rather than a plain DataTable.
            Return New pLorvoVexManualJournalTrnSelectExpImpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A column is looked up by name. A name that is not present leaves the field as
            ' Nothing, and the matching column property then returns Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnmnMJExp = MyBase.Columns("mnMJExp")
            Me.columnmnImputed = MyBase.Columns("mnImputed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' qFundCode is the first column, then mnMJExp, then mnImputed. This order is the
            ' position order used by ItemArray in the Add overload.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnmnMJExp = New Global.System.Data.DataColumn("mnMJExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnMJExp)
            Me.columnmnImputed = New Global.System.Data.DataColumn("mnImputed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnImputed)
            ' qFundCode must always have a value and may hold at most 15 characters.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' The two Decimal columns are read-only, so their values can be supplied when a row is
            ' created but not changed through the row afterwards.
            Me.columnmnMJExp.ReadOnly = true
            Me.columnmnImputed.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexManualJournalTrnSelectExpImpRow() As pLorvoVexManualJournalTrnSelectExpImpRow
            ' Returns a detached typed row with default values. It belongs to this table only
            ' after one of the Add methods is called.
            Return CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every new row, which is what makes the typed casts in
            ' Item and the event overrides valid.
            Return New pLorvoVexManualJournalTrnSelectExpImpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the row type, so that it builds arrays of typed rows.
            Return GetType(pLorvoVexManualJournalTrnSelectExpImpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first. The typed event is then raised only when a handler is
            ' attached, carrying the typed row and the same DataRowAction.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanged(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is committed, mirroring OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanging(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is deleted. The typed row in the event is then in the Deleted
            ' state, so its current values cannot be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleted(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleting(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
            ' Removes the row from the collection outright, which differs from calling Delete on
            ' the row: Delete only marks it deleted for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' Identifies this table type within the shared DataSet namespace.
            attribute2.FixedValue = "pLorvoVexManualJournalTrnSelectExpImpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Existing schemas in the same namespace are checked byte by byte before adding, as
            ' described above.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A match returns without adding the schema, leaving xs unchanged.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are released on every path out of the Try block.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The DataSet schema is added when no existing copy in the namespace matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetLimitPercentageDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetLimitPercentageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetLimitPercentage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when the source table differs from its DataSet, so
            ' matching values stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied regardless of the DataSet's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
End Namespace
