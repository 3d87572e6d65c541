' Code for two typed tables nested in the DsProGenBo DataSet: the closing members of
' sp_ClientViewTransDataTable, and the whole of aaServiceViewDataTable, which holds service
' records of seven columns keyed by an auto-numbered ServiceID. aaServiceViewDataTable builds its
' columns and key in InitClass when it is constructed, while InitVars later re-fetches the same
' columns by name after Clone or deserialization so the cached column fields stay valid. Rows are
' typed because NewRowFromBuilder creates them, which is what lets Item, Find, the Add overloads
' and the row-event overrides cast safely. Each OnRow override first lets DataTable do its own
' work and then raises a typed event only when a handler is attached. GetTypedTableSchema
' describes the table for XML serialization and adds the dataset's schema to the caller's schema
' set only when an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_ClientViewTransDataTable
            Inherits TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Calls the base first so DataTable raises its own untyped RowChanged event, then
            ''' forwards the same action as a typed event; the CType on e.Row throws
            ''' InvalidCastException if the row is not an sp_ClientViewTransRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' VB creates a hidden field named after the event plus "Event"; it is Nothing
                ' while no handler is subscribed, so no event argument object is created in that
                ' case.
                If (Not (Me.sp_ClientViewTransRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewTransRowChanged(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern as OnRowChanged: base notification first, then the typed
            ''' RowChanging event with the same e.Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_ClientViewTransRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewTransRowChanging(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed Deleted notification after the base one; at this point the row is
            ''' already in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_ClientViewTransRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewTransRowDeleted(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed Deleting notification after the base one, before the deletion is
            ''' applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_ClientViewTransRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_ClientViewTransRowDeleting(Me, New sp_ClientViewTransRowChangeEvent(CType(e.Row,sp_ClientViewTransRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row completely instead of marking it Deleted as row.Delete
            ''' does, so no pending delete remains for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_ClientViewTransRow(ByVal row As sp_ClientViewTransRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: an optional run of inline-schema elements
            ''' followed by a required diffgram element, plus two fixed attributes that identify the
            ''' dataset namespace and the table type, while making sure the dataset's own schema
            ''' enters xs at most once per call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of XML Schema
                ' elements, including none, may come first; Lax validates them only where a
                ' declaration is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must occur at least once; MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_ClientViewTransDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a byte
                ' comparison needed; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once and compared with each candidate
                        ' schema already in the set.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write stops a shorter schema from leaving
                            ' bytes of the previous candidate behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be identical, so the byte loop
                            ' runs only on an exact length match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the end of
                                ' s1 or at the first mismatch; for two 500-byte streams that
                                ' differ at byte 200, ReadByte has already moved past that byte,
                                ' so the loop ends with Position 200, not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no stored schema matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaServiceViewDataTable
            Inherits TypedTableBase(Of aaServiceViewRow)
            
            ''' <summary>
            ''' Column references cached by InitClass on construction and refreshed by InitVars; the
            ''' column properties return these fields directly, so they must be rebound whenever the
            ''' table's column set is rebuilt.
            ''' </summary>
            Private columnServiceID As DataColumn
            
            Private columnServiceDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnCaller As DataColumn
            
            Private columnType As DataColumn
            
            Private columnActionRequired As DataColumn
            
            Private columnRemarks As DataColumn
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the columns and the key constraint
            ''' are set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name must match the table name that the dataset and any fill or XML load use
                ' to find this table.
                Me.TableName = "aaServiceView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table that belongs to a DataSet;
            ''' table.DataSet must not be Nothing, or the comparisons throw NullReferenceException.
            ''' Columns are not created here, so the column fields stay Nothing until InitVars runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where they differ from the
                ' source's DataSet, so matching values keep following whichever dataset this table
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name
                ' count as equal.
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
            ''' The base constructor restores the columns from the serialized data, and InitVars
            ''' then points the cached fields at them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceIDColumn() As DataColumn
                Get
                    Return Me.columnServiceID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceDateColumn() As DataColumn
                Get
                    Return Me.columnServiceDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallerColumn() As DataColumn
                Get
                    Return Me.columnCaller
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActionRequiredColumn() As DataColumn
                Get
                    Return Me.columnActionRequired
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted until changes are accepted;
            ''' Browsable(false) hides the property from designer property grids.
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
            ''' An index outside 0 to Count-1 throws from the Rows collection; the cast holds
            ''' because NewRowFromBuilder creates every row as aaServiceViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaServiceViewRow
                Get
                    Return CType(Me.Rows(index),aaServiceViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, and each one fires
            ''' only when it has at least one handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowChanging As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowChanged As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowDeleting As aaServiceViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaServiceViewRowDeleted As aaServiceViewRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaServiceViewRow; adding a row that already belongs to a
            ''' table, or one that breaks a column rule, throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaServiceViewRow(ByVal row As aaServiceViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes no ServiceID because that column numbers itself; the values are placed in the
            ''' order the columns are added in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaServiceViewRow(ByVal ServiceDate As Date, ByVal qFundCode As String, ByVal Caller As String, ByVal Type As String, ByVal ActionRequired As Boolean, ByVal Remarks As String) As aaServiceViewRow
                Dim rowaaServiceViewRow As aaServiceViewRow = CType(Me.NewRow,aaServiceViewRow)
                ' Nothing in the first slot lets ServiceID auto-number: with seed -1 and step -1
                ' the first row gets -1 and the next -2, so new rows can never clash with
                ' non-negative IDs. Nothing for qFundCode, Caller or Type fails at Rows.Add
                ' because those columns reject nulls; only Remarks may be Nothing.
                Dim columnValuesArray() As Object = New Object() {Nothing, ServiceDate, qFundCode, Caller, Type, ActionRequired, Remarks}
                rowaaServiceViewRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaServiceViewRow)
                Return rowaaServiceViewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByServiceID(ByVal ServiceID As Integer) As aaServiceViewRow
                ' Find searches the primary key set up in InitClass and returns Nothing when no
                ' row has that ServiceID.
                Return CType(Me.Rows.Find(New Object() {ServiceID}),aaServiceViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows and builds the new table
                ' through CreateInstance; without InitVars the clone's column properties would
                ' return Nothing.
                Dim cln As aaServiceViewDataTable = CType(MyBase.Clone,aaServiceViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns the typed class so Clone and similar base operations produce an
                ' aaServiceViewDataTable rather than a plain DataTable.
                Return New aaServiceViewDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name; a name missing from the table leaves its field
                ' Nothing.
                Me.columnServiceID = MyBase.Columns("ServiceID")
                Me.columnServiceDate = MyBase.Columns("ServiceDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCaller = MyBase.Columns("Caller")
                Me.columnType = MyBase.Columns("Type")
                Me.columnActionRequired = MyBase.Columns("ActionRequired")
                Me.columnRemarks = MyBase.Columns("Remarks")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the ItemArray order that
                ' AddaaServiceViewRow depends on.
                Me.columnServiceID = New DataColumn("ServiceID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceID)
                Me.columnServiceDate = New DataColumn("ServiceDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCaller = New DataColumn("Caller", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCaller)
                Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnActionRequired = New DataColumn("ActionRequired", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionRequired)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' The third argument, True, makes this unique constraint the primary key, which
                ' FindByServiceID needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnServiceID}, true))
                Me.columnServiceID.AutoIncrement = true
                ' The key counts down from -1: -1, -2, -3 and so on.
                Me.columnServiceID.AutoIncrementSeed = -1
                Me.columnServiceID.AutoIncrementStep = -1
                Me.columnServiceID.AllowDBNull = false
                ' A read-only column cannot be assigned once its row is in the table, so ServiceID
                ' values come only from auto-numbering or from loaded data.
                Me.columnServiceID.ReadOnly = true
                Me.columnServiceID.Unique = true
                Me.columnServiceDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Setting a string longer than a column's MaxLength throws ArgumentException: 15
                ' characters for qFundCode, 50 for Caller and 20 for Type.
                Me.columnqFundCode.MaxLength = 15
                Me.columnCaller.AllowDBNull = false
                Me.columnCaller.MaxLength = 50
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 20
                Me.columnActionRequired.AllowDBNull = false
                ' Int32.MaxValue places no practical limit on Remarks, and Remarks is the only
                ' column that keeps the default of allowing DBNull.
                Me.columnRemarks.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaServiceViewRow() As aaServiceViewRow
                ' The new row is detached and holds default values; it joins the table only
                ' through AddaaServiceViewRow.
                Return CType(Me.NewRow,aaServiceViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every new row, which is why all rows in the table are
                ' aaServiceViewRow instances.
                Return New aaServiceViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class the row type, so arrays of rows it creates use the typed
                ' class.
                Return GetType(aaServiceViewRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged event is raised first, then the typed event with the same
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaServiceViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowChanged(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied and mirrors OnRowChanged: base event first, then
            ''' the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaServiceViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowChanging(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row has entered the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaServiceViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowDeleted(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion is applied, after the base notification.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaServiceViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaServiceViewRowDeleting(Me, New aaServiceViewRowChangeEvent(CType(e.Row,aaServiceViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Detaches the row rather than marking it Deleted, so no pending delete is left for
            ''' later processing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaServiceViewRow(ByVal row As aaServiceViewRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
