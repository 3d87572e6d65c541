' Strongly typed DataTable classes nested in the dsCALSAVOSystem DataSet. sp_DynamicSQLDataTable
' declares no columns of its own, while aaDORDAVIOProductTypeCalsavoDataTable holds five typed
' columns with qProductType as its unique primary key. A freshly constructed table builds its
' columns in InitClass. After cloning or deserialization, InitVars re-binds the column fields to
' the table's live DataColumn objects. Rows are created through NewRow, which the base DataTable
' routes to NewRowFromBuilder so every row is the typed row class. Base row notifications are
' forwarded as typed events, and GetTypedTableSchema supplies the XML schema used for
' serialization, adding the DataSet schema to the caller's set only when no matching copy is found
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_DynamicSQLDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_DynamicSQLRow)
            
            ''' <summary>
            ''' Appends a row that the caller built with Newsp_DynamicSQLRow; Rows.Add rejects a row
            ''' that belongs to a different table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_DynamicSQLRow() As sp_DynamicSQLRow
                Dim rowsp_DynamicSQLRow As sp_DynamicSQLRow = CType(Me.NewRow,sp_DynamicSQLRow)
                ' New Object(-1) {} is a zero-length array, so assigning it to ItemArray sets no
                ' column and the row keeps whatever defaults its columns carry. This table
                ' declares no columns in InitClass, so by default the row has nothing to fill.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_DynamicSQLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_DynamicSQLRow)
                Return rowsp_DynamicSQLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance,
                ' which is why the cast to the typed table succeeds; InitVars then re-binds field
                ' references, of which this table has none.
                Dim cln As sp_DynamicSQLDataTable = CType(MyBase.Clone,sp_DynamicSQLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this to create the empty target, so copies stay
                ' sp_DynamicSQLDataTable instead of a plain DataTable.
                Return New sp_DynamicSQLDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because this table keeps no DataColumn fields to re-bind after cloning or
            ''' deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so constructing this table adds no columns and no constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_DynamicSQLRow() As sp_DynamicSQLRow
                ' The row returned is detached; it only joins the table once passed to
                ' Addsp_DynamicSQLRow or Rows.Add.
                Return CType(Me.NewRow,sp_DynamicSQLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this override, and returning the typed row is what makes the CType
                ' casts on NewRow in this class valid.
                Return New sp_DynamicSQLRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_DynamicSQLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain DataTable.RowChanged event
                ' see the change before the typed event. The Nothing test only skips building the
                ' event-args object when no one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_DynamicSQLRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_DynamicSQLRowChanged(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is committed; an exception thrown by a handler
            ''' of either the base or the typed event aborts the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_DynamicSQLRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_DynamicSQLRowChanging(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deletion notification after the row has been marked deleted,
            ''' wrapping it with the same action value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_DynamicSQLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_DynamicSQLRowDeleted(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, so a handler can still inspect the row's
            ''' current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_DynamicSQLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_DynamicSQLRowDeleting(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' pending delete remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Named by the XmlSchemaProvider attribute on the typed table classes; XML
                ' serialization calls it to describe one table. The complex type is a sequence of
                ' any number of XML Schema elements followed by one required DataSet diffgram
                ' element, both processed laxly. It carries two fixed attributes giving the
                ' DataSet namespace and the table type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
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
                attribute2.FixedValue = "sp_DynamicSQLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole DataSet, not just this table, is what gets registered in
                ' the caller's schema set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema set may already hold schemas under the same target namespace, for
                ' example when several tables of this DataSet are serialized together. Each such
                ' schema is compared with dsSchema so an equal copy is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1; each candidate is written into s2 and
                        ' compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous
                            ' candidate from being left behind in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' for candidates whose serialized size equals dsSchema's.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' unequal pair or when s1 is exhausted. With ten-byte streams that
                                ' first differ at the fifth byte, the loop exits with s1.Position
                                ' at 5, so that candidate is not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the method returns
                                ' without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent from the set or no candidate
                ' matched; either way the same complex type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOProductTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOProductTypeCalsavoRow)
            
            ''' <summary>
            ''' Set by InitClass when the table is built and re-bound by InitVars after cloning or
            ''' deserialization; the typed column properties return these fields.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnProductTypeDesc As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnValMethod As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so that the columns and the primary-key
            ''' constraint are set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOProductTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without copying its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's DataSet, so values the source inherited from its DataSet stay inherited
            ''' here. The source must belong to a DataSet, since its DataSet properties are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data, so InitVars
            ''' only has to look the restored columns up by name; InitClass is not called, which
            ''' avoids adding the columns a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These column properties expose the DataColumn fields for use in expressions, sorting
            ''' or binding; they return whatever InitClass or InitVars last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProductTypeDesc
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
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOProductTypeCalsavoRow
                Get
                    ' An index outside 0 to Count minus 1 makes the Rows indexer throw rather than
                    ' return Nothing.
                    Return CType(Me.Rows(index),aaDORDAVIOProductTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below with the row already
            ''' cast to aaDORDAVIOProductTypeCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanging As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanged As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleting As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleted As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOProductTypeCalsavoRow(ByVal row As aaDORDAVIOProductTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOProductTypeCalsavoRow(ByVal qProductType As String, ByVal ProductTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ValMethod As String) As aaDORDAVIOProductTypeCalsavoRow
                Dim rowaaDORDAVIOProductTypeCalsavoRow As aaDORDAVIOProductTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qProductType, ProductTypeDesc, KeyInDate, KeyInBy, ValMethod}
                rowaaDORDAVIOProductTypeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOProductTypeCalsavoRow)
                Return rowaaDORDAVIOProductTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqProductType(ByVal qProductType As String) As aaDORDAVIOProductTypeCalsavoRow
                ' Rows.Find searches the primary key that Constraint1 establishes, so the
                ' one-element key array matches qProductType alone. An absent key gives Nothing.
                Return CType(Me.Rows.Find(New Object() {qProductType}),aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Without InitVars the copy's column fields would still point at the original
                ' table's DataColumn objects, and the typed column properties would return columns
                ' from the wrong table.
                Dim cln As aaDORDAVIOProductTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOProductTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy use this so that the cast to
                ' aaDORDAVIOProductTypeCalsavoDataTable in Clone holds.
                Return New aaDORDAVIOProductTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name, so a column renamed or missing in the copied or
                ' deserialized schema leaves its field Nothing.
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnProductTypeDesc = MyBase.Columns("ProductTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnValMethod = MyBase.Columns("ValMethod")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and AddaaDORDAVIOProductTypeCalsavoRow fills ItemArray
                ' by the same positions.
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnProductTypeDesc = New Global.System.Data.DataColumn("ProductTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductTypeDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which FindByqProductType relies on. The Unique flag set just below restates the
                ' same rule on the column.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqProductType}, true))
                ' Only ValMethod is left nullable; qProductType, ProductTypeDesc, KeyInDate and
                ' KeyInBy must all hold values before a row is added.
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.Unique = true
                ' String lengths are capped at 3 for qProductType and ValMethod, 50 for
                ' ProductTypeDesc and 20 for KeyInBy, and longer values are rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnProductTypeDesc.AllowDBNull = false
                Me.columnProductTypeDesc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnValMethod.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOProductTypeCalsavoRow() As aaDORDAVIOProductTypeCalsavoRow
                ' Returns a detached row with its columns at their defaults; the four non-nullable
                ' columns must be set before the row is added, or the add fails on the null check.
                Return CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row the table creates, including those
                ' filled while loading data, is the typed row class.
                Return New aaDORDAVIOProductTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to expect, matching the type returned by
                ' NewRowFromBuilder.
                Return GetType(aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the base RowChanged notification after base handlers have run. e.Action
                ' tells subscribers whether the row was added, changed, committed or rolled back.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOProductTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanged(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, so a subscriber to the typed Changing event
                ' can stop it by throwing, as with the base event.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOProductTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanging(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Forwards the deletion after the row is marked Deleted; the row's current values
                ' can no longer be read through it, though its original version remains.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOProductTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOProductTypeCalsavoRowDeleted(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
