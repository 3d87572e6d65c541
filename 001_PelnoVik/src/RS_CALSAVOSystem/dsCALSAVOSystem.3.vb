' Defines two typed tables nested in the dataset: a lookup table of two-character transaction
' codes with their descriptions, and a table for a stored procedure's rows. For the lookup table,
' the base NewRow calls NewRowFromBuilder, so every row is typed; the Add overloads then put rows
' into Rows, and each row change passes through the base handlers before reaching any subscribed
' typed event. InitClass creates the columns and the primary-key constraint, and InitVars rebinds
' the column fields by name after Clone. GetTypedTableSchema builds the XML schema type for the
' table and adds the dataset schema to the caller's set only once.
Imports System.Runtime.Serialization

Namespace RS_CALSAVOSystem
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events, but hand handlers the row already cast to the lookup row type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and belong to this table, usually from
            ''' NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow; a row already in a table is rejected
            ''' by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. A duplicate or null qTrnCode makes
            ''' Rows.Add throw, because of the primary-key constraint set up in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal qTrnCode As String, ByVal TrnDesc As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Dim rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow As paaDORDAVIOTransactionCalsavoCorpLookUpRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                ' The array order must match the column order built in InitClass, code first and
                ' description second; for example ("AB", "Refund") fills qTrnCode with "AB".
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc}
                rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Return rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass marks qTrnCode as the primary key.
            ''' FindByqTrnCode("AB") returns the matching row, or Nothing when no row has that code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the columns,
                ' but the copy's typed column fields start unset, so InitVars must run before the
                ' clone is returned.
                Dim cln As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so the names here must stay the same as those given in
            ''' InitClass; a renamed column would leave its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a new table: two string columns and a unique constraint on the
            ''' code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                ' The last argument, true, makes Constraint1 the table's primary key, which lets
                ' FindByqTrnCode use Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                ' A code longer than two characters, such as "ABC", is rejected when it is
                ' assigned; descriptions are capped at 30 characters the same way.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
            End Sub
            
            ''' <summary>
            ''' The returned row is detached; it gets no key check and raises no events until it is
            ''' passed to AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow() As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, so every row this table creates is the typed row
            ''' class, and the casts in the other members succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so that plain RowChanged handlers still run; the typed
            ''' event follows, and only when at least one handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is attached,
                ' so no wrapper event object is built in that case.
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting is raised before the row is marked deleted, and Deleted after; both cast
            ''' e.Row to the typed row.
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
            ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, so it
            ''' leaves no deleted row behind for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table. The type allows any number of XML Schema
            ''' elements followed by at least one diffgram element, and fixes two attributes that
            ''' name the dataset namespace and this table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This throwaway dataset supplies only its namespace and its serializable schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A MaxOccurs of Decimal.MaxValue means unbounded in the schema object model.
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
                ' A set that already holds this target namespace may already hold this exact
                ' schema, so the candidates are compared byte for byte before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each schema in the set under this namespace is written to s2 and
                        ' compared with s1, the dataset schema written once above.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate is written, so bytes left from an
                            ' earlier, longer schema do not affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so only same-length
                            ' candidates are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte; the loop needs no body.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in the set and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace was
                ' absent; for example, a first call on an empty set adds the dataset schema here.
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
            ''' BeginInit and EndInit bracket InitClass, so the column and constraint setup takes
            ''' effect together at EndInit.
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
            ''' Copies table-level settings from a table that belongs to a dataset; table.DataSet
            ''' must not be Nothing, because it is read for each comparison. CaseSensitive, Locale
            ''' and Namespace are copied only when they differ from that dataset's values, so values
            ''' inherited from the dataset stay inherited. Columns are not copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name through ToString, so a table whose locale has the
                ' same culture name as the dataset's keeps the inherited one.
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
            ''' Deserialization constructor: the base restores columns and rows from the serialized
            ''' data, and InitVars then rebinds the typed column fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable(false) hides this count from designer property grids; it always equals
            ''' Rows.Count.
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
            ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws from the rows
            ''' collection, and the cast relies on every row being an sp_DynamicSQLRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_DynamicSQLRow
                Get
                    Return CType(Me.Rows(index),sp_DynamicSQLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row events use the same change-event handler signature for changing,
            ''' changed, deleting and deleted notifications.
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
