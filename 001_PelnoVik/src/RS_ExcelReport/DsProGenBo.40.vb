' Two nested typed tables of the DsProGenBo DataSet, one holding sp_EodLCDCheckBND rows and one
' holding sp_EodPYTMCheckBND rows, each with a single read-only, length-limited string column
' named TestMessage. Rows are created through NewRow, which the base DataTable routes to
' NewRowFromBuilder, so every row is the matching typed row class; the Add overloads then insert
' them into Rows. Each table keeps its column in a private field. InitClass fills that field when
' it builds the column, and InitVars fills it again after cloning or deserialization, so one of
' them must run before TestMessageColumn is read. Row notifications go through the base handlers
' first and are then raised again as typed events. GetTypedTableSchema describes the table for XML
' serialization and registers the DataSet schema in a schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodLCDCheckBNDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodLCDCheckBNDRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, so handlers still see its
        ''' values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowDeleting As sp_EodLCDCheckBNDRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion, when the row is in the Deleted state and
        ''' its current values can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodLCDCheckBNDRowDeleted As sp_EodLCDCheckBNDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodLCDCheckBNDRow(ByVal TestMessage As String) As sp_EodLCDCheckBNDRow
            ' NewRow creates the row through NewRowFromBuilder, which is why this cast to the
            ' typed row holds.
            Dim rowsp_EodLCDCheckBNDRow As sp_EodLCDCheckBNDRow = CType(Me.NewRow,sp_EodLCDCheckBNDRow)
            Dim columnValuesArray() As Object = New Object() {TestMessage}
            ' The value is set while the row is still detached. TestMessage is read-only, and that
            ' only blocks edits once the row belongs to the table, so the order of setting the
            ' value and then adding the row matters.
            rowsp_EodLCDCheckBNDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodLCDCheckBNDRow)
            Return rowsp_EodLCDCheckBNDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema.
            ' InitVars then points the copy's columnTestMessage at the copy's own TestMessage
            ' column rather than at this table's column.
            Dim cln As sp_EodLCDCheckBNDDataTable = CType(MyBase.Clone,sp_EodLCDCheckBNDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a new empty table of the same type, as
            ' in Clone, so copies stay strongly typed.
            Return New sp_EodLCDCheckBNDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name instead of creating it, so it suits tables whose columns
            ' already exist; if no TestMessage column exists, the field becomes Nothing.
            Me.columnTestMessage = MyBase.Columns("TestMessage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes the value as a child element in XML rather than as an
            ' attribute.
            Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMessage)
            ' Read-only allows the value to be set on a detached row, as the Add overload does,
            ' but not edited after the row joins the table.
            Me.columnTestMessage.ReadOnly = true
            ' A 52-character message is accepted, and a 53-character one is rejected by the
            ' column.
            Me.columnTestMessage.MaxLength = 52
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodLCDCheckBNDRow() As sp_EodLCDCheckBNDRow
            ' The returned row is detached: it follows this table's schema but is not in Rows
            ' until it is passed to Addsp_EodLCDCheckBNDRow(row), and TestMessage has to be set
            ' before that.
            Return CType(Me.NewRow,sp_EodLCDCheckBNDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow; the builder ties the new row to this table's columns.
            Return New sp_EodLCDCheckBNDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class this table holds.
            Return GetType(sp_EodLCDCheckBNDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the plain RowChanged event are
            ' notified before the typed event.
            MyBase.OnRowChanged(e)
            ' Testing the backing delegate skips building event arguments when no one is
            ' subscribed; the cast of e.Row holds because NewRowFromBuilder creates every row.
            If (Not (Me.sp_EodLCDCheckBNDRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodLCDCheckBNDRowChanged(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change takes effect; e.Action tells handlers what kind of change is
            ' coming.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodLCDCheckBNDRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodLCDCheckBNDRowChanging(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already Deleted when this typed event fires.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodLCDCheckBNDRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodLCDCheckBNDRowDeleted(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row still holds its values, before it is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodLCDCheckBNDRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodLCDCheckBNDRowDeleting(Me, New sp_EodLCDCheckBNDRowChangeEvent(CType(e.Row,sp_EodLCDCheckBNDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodLCDCheckBNDRow(ByVal row As sp_EodLCDCheckBNDRow)
            ' Rows.Remove deletes the row and accepts that at once, so unlike Delete it leaves no
            ' Deleted row behind for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo only supplies the namespace and the full schema; no data from any
            ' live instance is involved.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Lax wildcard in the XML Schema namespace, allowed zero or more times, leaves room
            ' for an inline schema before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Wildcard in the DataSet diffgram namespace. MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1, so exactly one diffgram block is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes let a reader recognise both the DataSet namespace and the table
            ' class this type maps to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodLCDCheckBNDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for this target namespace, dsSchema is added only if
            ' none of them is byte-for-byte identical, so repeated calls do not register the same
            ' schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized DataSet schema once; s2 is emptied and refilled for
                    ' each candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths already rule out a match, so bytes are compared only for
                        ' schemas of the same size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1, and AndAlso
                            ' skips the reads once s1 is exhausted. For example, two 900-byte
                            ' schemas that differ at byte 300 stop with Position 301 and the next
                            ' candidate is tried; identical ones finish at Position 900.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding dsSchema.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodPYTMCheckBNDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodPYTMCheckBNDRow)
        
        ''' <summary>
        ''' Filled by InitClass in the public constructor or by InitVars after cloning and
        ''' deserialization; the Friend constructor leaves it Nothing.
        ''' </summary>
        Private columnTestMessage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name identifies the table within DsProGenBo and becomes its element name in
            ' XML.
            Me.TableName = "sp_EodPYTMCheckBND"
            ' InitClass runs between BeginInit and EndInit, so the column is built while the table
            ' is in initialization mode.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies settings from an existing table but no columns or rows; InitClass is not
            ' called, so columnTestMessage stays Nothing until InitVars runs.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are overridden only where the source differs
            ' from its DataSet, so otherwise they keep following the owning DataSet. table.DataSet
            ' must not be Nothing for these comparisons.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from the serialized data, so InitVars binds the
            ' existing column instead of InitClass adding a second one.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts everything in Rows, including rows marked Deleted whose changes are not
                ' yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPYTMCheckBNDRow
            Get
                ' The index is zero-based over Rows; a Deleted row is still returned here, and an
                ' index outside 0 to Count - 1 fails in the Rows lookup.
                Return CType(Me.Rows(index),sp_EodPYTMCheckBNDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Like the three events after it, this passes the row already cast to
        ''' sp_EodPYTMCheckBNDRow together with the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPYTMCheckBNDRowChanging As sp_EodPYTMCheckBNDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPYTMCheckBNDRowChanged As sp_EodPYTMCheckBNDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPYTMCheckBNDRowDeleting As sp_EodPYTMCheckBNDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPYTMCheckBNDRowDeleted As sp_EodPYTMCheckBNDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodPYTMCheckBNDRow(ByVal row As sp_EodPYTMCheckBNDRow)
            ' Accepts only a row made by this table that is not yet in Rows.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodPYTMCheckBNDRow(ByVal TestMessage As String) As sp_EodPYTMCheckBNDRow
            ' NewRow passes through NewRowFromBuilder, so the cast cannot fail.
            Dim rowsp_EodPYTMCheckBNDRow As sp_EodPYTMCheckBNDRow = CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
            Dim columnValuesArray() As Object = New Object() {TestMessage}
            ' Set before Rows.Add, because the read-only TestMessage column blocks edits once the
            ' row is in the table.
            rowsp_EodPYTMCheckBNDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodPYTMCheckBNDRow)
            Return rowsp_EodPYTMCheckBNDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the field to the clone's own TestMessage column.
            Dim cln As sp_EodPYTMCheckBNDDataTable = CType(MyBase.Clone,sp_EodPYTMCheckBNDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base DataTable an empty instance of this typed class when it copies the
            ' table.
            Return New sp_EodPYTMCheckBNDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Returns Nothing into the field if the table has no column named TestMessage.
            Me.columnTestMessage = MyBase.Columns("TestMessage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column is stored as an XML child element, not as an attribute.
            Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMessage)
            Me.columnTestMessage.ReadOnly = true
            ' Messages of up to 47 characters are accepted, and a 48-character one is rejected.
            Me.columnTestMessage.MaxLength = 47
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodPYTMCheckBNDRow() As sp_EodPYTMCheckBNDRow
            ' Returns a detached row; set TestMessage on it, then pass it to
            ' Addsp_EodPYTMCheckBNDRow(row).
            Return CType(Me.NewRow,sp_EodPYTMCheckBNDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow; the builder binds the new row to this table.
            Return New sp_EodPYTMCheckBNDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to expect.
            Return GetType(sp_EodPYTMCheckBNDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base subscribers are notified before the typed event is raised.
            MyBase.OnRowChanged(e)
            ' No event arguments are built unless a handler is attached.
            If (Not (Me.sp_EodPYTMCheckBNDRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodPYTMCheckBNDRowChanged(Me, New sp_EodPYTMCheckBNDRowChangeEvent(CType(e.Row,sp_EodPYTMCheckBNDRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
