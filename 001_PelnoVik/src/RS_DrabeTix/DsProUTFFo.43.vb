' Defines part of a typed DataSet that holds three typed tables: one for stored-procedure order
' results, one holding only a read-only RtnMsg string column, and one for a float-price function.
' Each table's shared GetTypedTableSchema builds an XML schema type that describes the table as a
' diffgram wrapper, and registers the dataset schema in the caller's schema set. The RtnMsg table
' keeps a cached column reference. On new tables InitClass sets that reference; after
' deserialization or Clone, InitVars looks the column up again by name. Its four row-event
' overrides call the DataTable base first and then raise typed events carrying the typed row.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
        
        ''' <summary>
        ''' Builds the XML schema type for this table: any number of XML Schema elements, then one
        ''' diffgram element, plus two fixed attributes. It adds the dataset's schema to xs unless
        ''' the byte comparison below matches a schema already registered under the same target
        ''' namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Lax processing means these elements are validated only when a matching schema is
            ' available, and skipped otherwise.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MaxOccurs is not set and keeps its default of 1, so exactly one diffgram element is
            ' required.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the dataset's namespace, so a document carrying a
            ' different value fails validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetUTFOrderByFundHouseNTradeDtDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison is only needed when xs already holds schemas under this target
            ' namespace; otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1 and reused for every candidate schema in
                    ' the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from an earlier, longer
                        ' candidate from being left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; the byte-by-byte walk runs only
                        ' for same-sized serializations.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams, so both positions
                            ' advance together until s1 is exhausted or a read pair differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' kept, and dsSchema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had nothing under the namespace or no candidate matched, so the
            ' dataset schema becomes available to resolve the type.
            xs.Add(dsSchema)
            ' The same complex type is returned whether or not xs was changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
        
        ''' <summary>
        ''' Cached reference to the RtnMsg column. InitClass sets it on a new table; InitVars sets
        ''' it again after deserialization or Clone. RtnMsgColumn returns it.
        ''' </summary>
        Private columnRtnMsg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the column is added and configured while
            ' the table is in initialization mode.
            MyBase.New
            Me.TableName = "pFoUTFPositionTrnCheckUTFTrnIDStatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset; otherwise this table keeps inheriting the dataset's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because the code does not
            ' compare them with dataset-level values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached field to the restored RtnMsg column.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RtnMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRtnMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pFoUTFPositionTrnCheckUTFTrnIDStatusRow
            Get
                ' The cast relies on NewRowFromBuilder, so every row in this table is of the typed
                ' row class; an out-of-range index throws from Rows.
                Return CType(Me.Rows(index),pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events are raised only from the On* overrides below, after the base DataTable
        ''' events have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pFoUTFPositionTrnCheckUTFTrnIDStatusRowChanging As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pFoUTFPositionTrnCheckUTFTrnIDStatusRowChanged As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeleting As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeleted As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpFoUTFPositionTrnCheckUTFTrnIDStatusRow(ByVal row As pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
            ' Adds an existing row. DataRowCollection.Add rejects a row that already belongs to a
            ' table or was created by a different table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpFoUTFPositionTrnCheckUTFTrnIDStatusRow(ByVal RtnMsg As String) As pFoUTFPositionTrnCheckUTFTrnIDStatusRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
            Dim rowpFoUTFPositionTrnCheckUTFTrnIDStatusRow As pFoUTFPositionTrnCheckUTFTrnIDStatusRow = CType(Me.NewRow,pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
            ' The array order follows column order, and this table has one column. For example,
            ' passing "OK" stores "OK" in RtnMsg.
            Dim columnValuesArray() As Object = New Object() {RtnMsg}
            ' ItemArray is set while the row is still detached; once the row is added, the
            ' read-only RtnMsg column rejects edits.
            rowpFoUTFPositionTrnCheckUTFTrnIDStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpFoUTFPositionTrnCheckUTFTrnIDStatusRow)
            Return rowpFoUTFPositionTrnCheckUTFTrnIDStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and copies the
            ' structure; InitVars then points the cached field at the clone's own column rather
            ' than this table's.
            Dim cln As pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable = CType(MyBase.Clone,pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here makes the base Clone and Copy produce
            ' pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable instances.
            Return New pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by name and gives Nothing if no "RtnMsg" column exists, so the column
            ' name must stay in step with InitClass.
            Me.columnRtnMsg = MyBase.Columns("RtnMsg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates a String column with no expression, written as an XML element when the table
            ' is serialized.
            Me.columnRtnMsg = New Global.System.Data.DataColumn("RtnMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRtnMsg)
            ' Read-only blocks changes to RtnMsg on rows already in the table; values can still be
            ' supplied through the detached-row path of the Add function above.
            Me.columnRtnMsg.ReadOnly = true
            ' 2147483647 is Int32.MaxValue, so in effect no length limit is enforced on RtnMsg
            ' strings.
            Me.columnRtnMsg.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpFoUTFPositionTrnCheckUTFTrnIDStatusRow() As pFoUTFPositionTrnCheckUTFTrnIDStatusRow
            ' The returned row is detached; it joins the table only when it is passed to an Add
            ' method.
            Return CType(Me.NewRow,pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this factory hook, which is what makes every row of this table a
            ' pFoUTFPositionTrnCheckUTFTrnIDStatusRow.
            Return New pFoUTFPositionTrnCheckUTFTrnIDStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType tells the base class which row type to use when it creates typed row
            ' arrays.
            Return GetType(pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only if its hidden backing
            ' field has a handler, so no event-args object is created when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent pFoUTFPositionTrnCheckUTFTrnIDStatusRowChanged(Me, New pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent(CType(e.Row,pFoUTFPositionTrnCheckUTFTrnIDStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the changing phase: the base handler runs first, then the typed
            ' event with the row cast and the original action.
            MyBase.OnRowChanging(e)
            If (Not (Me.pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent pFoUTFPositionTrnCheckUTFTrnIDStatusRowChanging(Me, New pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent(CType(e.Row,pFoUTFPositionTrnCheckUTFTrnIDStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed here is already marked Deleted, so handlers that read its current
            ' values will get an exception.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeleted(Me, New pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent(CType(e.Row,pFoUTFPositionTrnCheckUTFTrnIDStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent pFoUTFPositionTrnCheckUTFTrnIDStatusRowDeleting(Me, New pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent(CType(e.Row,pFoUTFPositionTrnCheckUTFTrnIDStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepFoUTFPositionTrnCheckUTFTrnIDStatusRow(ByVal row As pFoUTFPositionTrnCheckUTFTrnIDStatusRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted, so no pending delete remains for a later update to apply.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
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
            ' This fixed name is the only value that separates this table's schema type from the
            ' first table's.
            attribute2.FixedValue = "pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Because both tables add the same dataset schema, a later call usually finds the
            ' schema already present and returns without adding it again.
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
                            ' A match returns early; the Finally block still closes both memory
                            ' streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when no registered schema under the namespace matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class fn_GetUTFFloatPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of fn_GetUTFFloatPriceRow)
        
        ''' <summary>
        ''' Creates the table with the name "fn_GetUTFFloatPrice" and runs InitClass between
        ''' BeginInit and EndInit, in the same order as the RtnMsg table's constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fn_GetUTFFloatPrice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
