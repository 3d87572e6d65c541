' Defines, inside the dataset dsCALSAVOAccounting, two strongly typed tables: one holding three
' required string columns keyed on qBankAccNo, and a payment-mode lookup table that sets up no
' columns. Rows come from NewRow, which the base table routes to NewRowFromBuilder so every row is
' the typed row class, and they are attached or detached through Rows. Change and delete
' notifications pass through the overridden On methods, which run the base logic first and then
' raise the typed events with the row cast to its typed class. InitClass builds the columns, while
' Clone and the serialization constructor call InitVars to rebind the column fields to columns
' that already exist. GetTypedTableSchema supplies the XML schema for serialization and adds the
' dataset schema to the caller's set unless an identical copy is already there.
Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleted only after the base table has finished deleting the row, so
            ''' handlers see the row in its deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' The row must not already belong to a table; a null or already present qBankAccNo
            ''' makes Rows.Add throw through the non-null and primary-key rules set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail
                ' for rows made by this table.
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' Values are placed by position, so this order must match the order in which
                ' InitClass adds the columns: account number, then qCPCode, then PaymentEntity.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, qCPCode, PaymentEntity}
                rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.ItemArray = columnValuesArray
                ' Constraints are checked here, not when ItemArray is set; a duplicate account
                ' number throws at this point and the row is never attached.
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema through CreateInstance, so the copy is this typed
                ' class, but its column fields are still unset until InitVars binds them by name.
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base copy logic calls this, so clones and copies keep the typed class
                ' instead of a plain DataTable.
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up existing columns by name rather than creating them; a column with a
                ' different name leaves its field Nothing and typed access to it fails later.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the positions used by the ItemArray overload of
                ' AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                ' The True argument makes this constraint the table's primary key, which is what
                ' lets FindByqBankAccNo call Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
                ' Every column rejects DBNull, so a row missing any of the three values cannot be
                ' added to the table.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' Each string column is capped at 20 characters; assigning a 21-character value
                ' throws instead of truncating.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                ' Returns a detached row; it is not counted or constrained until it is added
                ' through Rows.
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow; the class built here must match GetRowType.
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handlers run before the typed event, and the typed event fires only
                ' when at least one handler is attached; e.Action is passed on unchanged.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the change is committed, so a handler that throws aborts the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, for the moment after a row has been deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws here stops the delete before the row is marked.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' Rows.Remove detaches the row at once, unlike Delete, so the removal is not kept
                ' as a pending deletion and will not show up among the table's changes.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table as an open content model rather than listing its columns:
                ' any number of elements from the XML Schema namespace, followed by one element
                ' from the diffgram namespace, both validated laxly.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
                ' The two fixed attributes record which dataset namespace and which table class
                ' the XML belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds schemas for the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, while s2 is cleared and reused
                        ' for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' be equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte; for two
                                ' 300-byte streams that differ at byte 120, the loop ends with
                                ' Position at 121, which is not 300, so the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding a duplicate; the Finally block still
                                    ' closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return too, so the streams are closed on every path
                        ' out of the comparison.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no byte-identical schema was found, so
                ' the set gains the dataset schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Names the table and runs InitClass between BeginInit and EndInit; here InitClass
            ''' adds nothing, so a new table has no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOPaymentModeCalsavoLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings, not columns or rows, and reads table.DataSet,
                ' so the source table must belong to a dataset or this throws.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the dataset's, so settings the
                ' source inherits keep following the new table's own dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, that is by culture name, not by
                ' reference.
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
                ' The base constructor restores schema and rows from the serialized data; InitVars
                ' then rebinds column fields, of which this table has none.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked deleted until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Get
                    ' An index outside 0 to Count minus 1 throws from Rows; the cast holds because
                    ' rows come from NewRowFromBuilder.
                    Return CType(Me.Rows(index),paaDORDAVIOPaymentModeCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed; no override in this class raises it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanging As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change is committed; no override in this class raises it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanged As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted; no override in this class raises it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row is deleted; no override in this class raises it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                ' With no columns the value array is empty, so the ItemArray assignment changes
                ' nothing and the call simply adds a blank row.
                Dim rowpaaDORDAVIOPaymentModeCalsavoLookUpRow As paaDORDAVIOPaymentModeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowpaaDORDAVIOPaymentModeCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOPaymentModeCalsavoLookUpRow)
                Return rowpaaDORDAVIOPaymentModeCalsavoLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Same pattern as the other table: the copy is typed through CreateInstance, and
                ' InitVars runs for consistency even though it binds nothing here.
                Dim cln As paaDORDAVIOPaymentModeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Keeps clones and copies of this table in the typed class.
                Return New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                ' Returns a detached typed row that is not counted until added.
                Return CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow, so every row in this table is the typed lookup row
                ' class.
                Return New paaDORDAVIOPaymentModeCalsavoLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must name the same class that NewRowFromBuilder creates.
                Return GetType(paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
