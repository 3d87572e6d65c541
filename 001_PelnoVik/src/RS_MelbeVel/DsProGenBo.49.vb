' Defines two typed tables nested in the DsProGenBo DataSet: one with a required code column of up
' to 20 characters and an optional name column of up to 150, and one with no columns at all.
' NewRow routes through NewRowFromBuilder, so rows it makes are the table's typed row class, and
' the overridden change and delete hooks re-raise the base notifications as typed events. Clone
' and the serialization constructor call InitVars afterward so the column fields refer to that
' instance's own columns. The schema method adds the DataSet schema to a schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, after the base DataTable notification, with the row cast to
        ''' its typed class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, once the row is already marked deleted, in the same way as the
        ''' Deleting event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' The row must come from this table's NewRow and must not already be in a table, or
            ' Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal qCPCode As String, ByVal CPName As String) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot fail.
            Dim rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow = CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Values are matched to columns by position, so their order must follow InitClass:
            ' code first, then name. Passing Nothing for qCPCode fails on Rows.Add because that
            ' column disallows nulls.
            Dim columnValuesArray() As Object = New Object() {qCPCode, CPName}
            ' Assigning ItemArray runs the column limits, so a code longer than 20 characters or a
            ' name longer than 150 throws here, before the row is added.
            rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            Return rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema into a fresh instance from CreateInstance, but the
            ' typed column fields still need binding. InitVars looks the columns up by name in the
            ' clone's own Columns collection.
            Dim cln As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable = CType(MyBase.Clone,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone and copy logic, so copies are this typed class rather than a
            ' plain DataTable.
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name, so renaming a column in InitClass must be matched here
            ' or the field stays Nothing.
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column order set here is the positional order that the value-taking Add overload
            ' relies on.
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            ' A row whose code is null is rejected on add, so every stored row has a code.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            ' Creates a detached typed row; it is not in Rows until passed to the Add overload
            ' that takes a row.
            Return CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is why every row the table creates is the typed
            ' class that the event hooks cast to.
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base notification runs first, so plain RowChanged handlers see the change before
            ' typed handlers do.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when at least one handler is attached, which avoids
            ' building an event-args object no one reads.
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so an exception from a handler here
            ' stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers can no longer read its
            ' current values normally.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before deletion; a handler that throws stops the row from being deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Rows.Remove takes the row out of the table outright instead of marking it Deleted,
            ' so no deletion is left for a later database update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type describes the table as any number of elements from the XML Schema
            ' namespace followed by one required diffgram element, the usual wire shape of a
            ' serialized DataTable.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is built only to read its namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum.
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
            ' The fixed namespace and table type name let a consumer map the XML back to this
            ' DataSet and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to the set only once; when schemas with the same target
            ' namespace already exist, each one is compared byte for byte with this one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate is rewritten into
                    ' s2, which is truncated first so that an earlier, longer candidate leaves no
                    ' bytes behind.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only same-length outputs can match, so the byte scan is skipped when the
                        ' lengths differ.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. For example,
                            ' with two 4096-byte outputs that differ at index 100, the read of
                            ' that byte moves s1 to position 101, the loop exits, and the position
                            ' check below fails, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' present and the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when the set held nothing
            ' under this target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UpdateStockCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)
        
        ''' <summary>
        ''' Sets the table name, then builds the schema between BeginInit and EndInit; InitClass
        ''' adds no columns for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdateStockCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source's DataSet, so values the table shares with its DataSet stay inherited. The
            ' source table must belong to a DataSet, because table.DataSet is dereferenced here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string rather than by object reference.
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
            ' The base constructor restores schema and data from the serialized form; InitVars
            ' then rebinds the column fields, of which this table has none.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateStockCodeRow
            Get
                ' An index outside 0 to Count - 1 throws from the underlying Rows collection.
                Return CType(Me.Rows(index),sp_UpdateStockCodeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the base change hooks in the same pattern as the first table's events, with
        ''' rows of this table's typed class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanging As sp_UpdateStockCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanged As sp_UpdateStockCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleting As sp_UpdateStockCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleted As sp_UpdateStockCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
            ' As with the first table, the row must be created by this table and must not already
            ' belong to any table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            Dim rowsp_UpdateStockCodeRow As sp_UpdateStockCodeRow = CType(Me.NewRow,sp_UpdateStockCodeRow)
            ' A bound of -1 gives a zero-length array, which matches this table having no columns.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowsp_UpdateStockCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UpdateStockCodeRow)
            Return rowsp_UpdateStockCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The same rebinding step as the first table's Clone; it does nothing here because
            ' InitVars is empty.
            Dim cln As sp_UpdateStockCodeDataTable = CType(MyBase.Clone,sp_UpdateStockCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps clones and copies of this table as the typed class.
            Return New sp_UpdateStockCodeDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because the table declares no columns to bind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so the constructor leaves this table with no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            ' Returns a detached typed row; add it with Addsp_UpdateStockCodeRow to place it in
            ' the table.
            Return CType(Me.NewRow,sp_UpdateStockCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so rows this table creates are always the typed row
            ' class.
            Return New sp_UpdateStockCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use when it builds row arrays.
            Return GetType(sp_UpdateStockCodeRow)
        End Function
        
    End Class
    
End Class
End Namespace
