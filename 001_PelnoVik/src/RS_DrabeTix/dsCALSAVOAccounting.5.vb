' Two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The first,
' paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable, holds rows of three required
' strings of at most 20 characters and is keyed on a unique qBankAccNo. It relays each row change
' or delete as a typed event. It also supplies an XML schema type that merges the DataSet schema
' into a caller's schema set only when no identical copy is there. The second,
' paaDORDAVIOPaymentModeCalsavoLookUpDataTable, declares no columns, so its rows carry no values.
' In both tables, InitClass creates the columns once and InitVars rebinds the column fields after
' cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Public Partial Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Inherits TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has finished removing the row, so
            ''' handlers see the row already in the Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already made by NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.
            ''' The unique constraint on qBankAccNo is checked here, so a duplicate account number
            ''' throws instead of adding a second row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it so callers can keep a typed
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' The values are placed by position, so this order must match the column order set
                ' up in InitClass: qBankAccNo, then qCPCode, then PaymentEntity.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, qCPCode, PaymentEntity}
                rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.ItemArray = columnValuesArray
                ' Adding runs the not-null, length and uniqueness rules, so invalid values fail
                ' here rather than when ItemArray is assigned.
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key declared in InitClass; for example,
            ''' FindByqBankAccNo("X") returns the row whose qBankAccNo is "X", or Nothing when no
            ''' row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance made by CreateInstance.
            ''' InitVars must then point the column fields at the clone's own columns, or typed
            ''' accessors would read the original table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class when it clones or copies the table, so the copy keeps this
            ''' typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up existing columns by name instead of creating them; used after Clone and
            ''' deserialization, when the columns already exist. Renaming a column in InitClass
            ''' means changing the string here too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and their rules once, for a newly constructed table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                ' The final True makes qBankAccNo the primary key, which is what Rows.Find in
                ' FindByqBankAccNo searches.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo}, true))
                ' qBankAccNo must be present and distinct across rows; the other two columns are
                ' required but may repeat.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' A value longer than 20 characters is rejected when set; for example, a
                ' 21-character account number throws instead of being cut short.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not in Rows until passed to
            ''' the Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, which is why the CType casts to the typed row in this
            ''' class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' Each override lets the base class do its work first and then raises the matching
            ''' typed event. The event carries the row cast to the typed row class and the unchanged
            ''' DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row is marked deleted, so handlers reading its current
            ''' values will fail; they need the Original version instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the delete, so handlers here can still read the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it deleted, so no
            ''' delete is left pending for later saving.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named in the XmlSchemaProvider attribute of a DataTable class, and returns the
            ''' complex type describing this table when it is serialized. The type is a sequence
            ''' that allows any XML Schema content, followed by one required diffgram element. Two
            ''' fixed attributes name the DataSet namespace and this table class. The DataSet's
            ''' schema is added to xs unless an identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Zero or more elements from the XML Schema namespace, with lax validation, carry
                ' the inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Exactly one element from the diffgram namespace is required; it carries the row
                ' data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values tie the serialized type to this DataSet's namespace and
                ' to this table class, so a reader can rebuild the right typed table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh dsCALSAVOAccounting is created above only to read its namespace and its
                ' schema.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The namespace may already hold several schemas, so each one is compared byte for
                ' byte with the DataSet schema. Adding an identical schema a second time would
                ' produce duplicate definitions in xs.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so the byte loop runs only
                            ' when lengths agree; for example, 500 bytes against 500 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until the end of s1 or the first
                                ' unequal byte. Because of the position check, ReadByte is never
                                ' called past the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in xs and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' finds no match, or a write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no schema is registered for the namespace or none of those found was
                ' byte-identical.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Sets the table name before InitClass; BeginInit and EndInit bracket the setup so the
            ''' table is marked initialized only once InitClass returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOPaymentModeCalsavoLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. Case sensitivity, locale and
            ''' namespace are copied only when the source differs from its own DataSet, so otherwise
            ''' this table keeps whatever it gets from the DataSet it joins. This reads
            ''' table.DataSet, so the source table is expected to belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, for example "en-US" against "en-US".
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during deserialization. The base constructor restores the columns, so only
            ''' InitVars runs here and InitClass does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from designer property lists; returns the same number as Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed access by position; an index outside 0 to Count - 1 throws like the underlying
            ''' Rows collection does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOPaymentModeCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised by the row event overrides in the same pattern as
            ''' the bank account table, and each handler receives a typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanging As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanged As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes no values because the table has no columns; each call adds an empty row and
            ''' returns it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Dim rowpaaDORDAVIOPaymentModeCalsavoLookUpRow As paaDORDAVIOPaymentModeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
                ' A zero-length array, which matches the zero columns created by InitClass.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIOPaymentModeCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOPaymentModeCalsavoLookUpRow)
                Return rowpaaDORDAVIOPaymentModeCalsavoLookUpRow
            End Function
            
            ''' <summary>
            ''' Same pattern as the bank account table: the base clone is followed by InitVars on
            ''' the copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As paaDORDAVIOPaymentModeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Left empty because there are no column fields to rebind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Creates no columns, so rows of this table hold no values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached, typed row; it joins the table only through the Add method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Return CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is the typed row class,
            ''' and the casts in this class rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New paaDORDAVIOPaymentModeCalsavoLookUpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
