' Defines typed in-memory tables inside a DataSet: one table of lookup rows keyed by a
' two-character code with a description, and another table whose constructors, row access and
' events appear here. Rows are created through NewRow, which calls NewRowFromBuilder, so every row
' is of the typed row class and can be cast back safely. InitClass builds the columns and key for
' a fresh table, while InitVars looks those columns up again by name after cloning or
' deserialization. The overridden row hooks pass each base notification on to a typed event only
' when a handler is attached. GetTypedTableSchema supplies the XML schema and adds the dataset's
' schema to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
        
        ''' <summary>
        ''' Adds a row that was already built with this table's NewRow. Rows.Add applies the
        ''' primary-key constraint, so a duplicate or missing qTrnCode throws and the row is not
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from two values. They must be given in column order: ItemArray
        ''' maps position 0 to qTrnCode and position 1 to TrnDesc, in the order InitClass adds the
        ''' columns. Length limits are checked when the values are assigned, and uniqueness is
        ''' checked on add. For example, calling this twice with "AB" succeeds the first time and
        ''' fails the second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal qTrnCode As String, ByVal TrnDesc As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
            Dim rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow As paaDORDAVIOTransactionCalsavoCorpLookUpRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc}
            rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow)
            Return rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow
        End Function
        
        ''' <summary>
        ''' Looks up the row by the primary key that InitClass sets on qTrnCode and returns Nothing
        ''' when no row has that code. Whether matching is case-sensitive follows the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
            Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the table's structure into a new instance from CreateInstance.
        ''' InitVars then reads the column fields by name from the copy's own Columns, so the copy's
        ''' typed accessors refer to its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base operations that need a new table of the same kind, such as Clone, produce
        ''' this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
        End Function
        
        ''' <summary>
        ''' Finds columns by name, so the names must match the ones InitClass gives. A name with no
        ''' matching column leaves the field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
        End Sub
        
        ''' <summary>
        ''' Builds the schema of a fresh table: two string columns, their limits, and the key
        ''' constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            ' The final True makes this unique constraint the primary key, and FindByqTrnCode
            ' relies on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
            ' The code is required, unique and at most 2 characters long. For example, "AB" is
            ' accepted and "ABC" is rejected when assigned.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.Unique = true
            Me.columnqTrnCode.MaxLength = 2
            ' The description is required and can be at most 30 characters, so a row with no
            ' TrnDesc cannot be added.
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not yet part of Rows. Both non-null columns must be set
        ''' before it is added, or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow() As paaDORDAVIOTransactionCalsavoCorpLookUpRow
            Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it makes a row, which is why casts to the typed row
        ''' class elsewhere in this table succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paaDORDAVIOTransactionCalsavoCorpLookUpRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that row arrays and row creation use
        ''' that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOTransactionCalsavoCorpLookUpRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first so base RowChanged subscribers are notified, then raises
        ''' the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing when nobody has subscribed, so in that case no
            ' typed event arguments are created.
            If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, in the same order: base handling first, then the
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes on the notification that follows a deletion. e.Row is the deleted row, so reading
        ''' its current values may fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row is deleted, using the same base-then-typed pattern as the other
        ''' hooks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change, so the row is gone from the table
        ''' and no Deleted state is kept for later saving.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Provides the XML schema type for this table. Its sequence allows any number of elements
        ''' from the XML Schema namespace, followed by one required diffgram element. Two fixed
        ''' attributes name the dataset namespace and the table type. The dataset schema goes into
        ''' xs only if an identical one is not already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema.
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
            attribute2.FixedValue = "paaDORDAVIOTransactionCalsavoCorpLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is written out and
            ' compared byte by byte with the dataset schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The scratch stream is emptied before each candidate so that leftovers
                        ' from an earlier, longer schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte scan runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first byte that differs or at the end of s1. Only a
                            ' full match leaves s1.Position equal to s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so it is not added
                                ' again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no candidate matched exactly.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_DynamicSQLDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_DynamicSQLRow)
        
        ''' <summary>
        ''' Sets the table name before building the table. BeginInit and EndInit wrap InitClass so
        ''' the setup is handled as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_DynamicSQL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table that must belong to a DataSet, because its DataSet
        ''' properties are read. CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from that DataSet's values; otherwise they are left to come from whatever DataSet
        ''' this table joins. Locales are compared by their culture names.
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
        ''' The base constructor restores the table from serialized data, and InitVars then connects
        ''' the column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count. It is hidden from property browsers.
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
        ''' Returns the row at a position, cast to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_DynamicSQLRow
            Get
                Return CType(Me.Rows(index),sp_DynamicSQLRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events; handlers use the typed handler signature instead of the base
        ''' DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_DynamicSQLRowChanging As sp_DynamicSQLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_DynamicSQLRowChanged As sp_DynamicSQLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_DynamicSQLRowDeleting As sp_DynamicSQLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_DynamicSQLRowDeleted As sp_DynamicSQLRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
