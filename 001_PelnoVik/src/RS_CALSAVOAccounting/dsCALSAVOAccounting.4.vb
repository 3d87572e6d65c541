' Two typed DataTable classes nested in the dsCALSAVOAccounting DataSet wrap the general DataTable
' API with typed rows, typed column fields and typed row events. The first table holds four string
' columns and is keyed by qBankAccNo, PaymentEntity and qCurrencyCode, with qCPCode stored
' alongside but outside the key. InitClass builds its columns and constraints, and InitVars binds
' the typed column fields to them by name, so InitVars is called again wherever columns appear
' without InitClass, such as after Clone or deserialization. Rows are created through
' NewRowFromBuilder, which is what lets the CType casts in the add, find, index and event members
' succeed. The second table, paaDORDAVIOPaymentModeCalsavoLookUpDataTable, defines no columns, so
' its rows carry no values.
Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Inherits TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the base deletion handling has run, and only when at
            ''' least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was created by this table's NewRow. Rows.Add enforces the primary
            ''' key and the non-null rules, so a duplicate key or a DBNull in any column throws and
            ''' the row stays out of the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The arguments are positional against the
            ''' column order set in InitClass, so qCPCode is second even though it is not a key
            ''' column; e.g. ("A1", "C1", "P1", "USD") stores qBankAccNo=A1, qCPCode=C1,
            ''' PaymentEntity=P1, qCurrencyCode=USD.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                ' The array order must stay in step with the column order in InitClass, because
                ' ItemArray assigns values by position.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}
                rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.ItemArray = columnValuesArray
                ' The row is added only after its values are set, so the unique key check sees the
                ' final values; a second row with the same qBankAccNo, PaymentEntity and
                ' qCurrencyCode raises a ConstraintException.
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the primary key made in InitClass. Rows.Find matches the
            ''' array by position against the key columns, so the order qBankAccNo, PaymentEntity,
            ''' qCurrencyCode must follow the constraint's column order. qCPCode cannot be searched
            ''' this way, and the result is Nothing when no row has that key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNoPaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo, PaymentEntity, qCurrencyCode}),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema, without rows, into a new instance obtained from
                ' CreateInstance.
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
                ' Rebinds the typed column fields by name on the copy, so they refer to the
                ' columns the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create copies of this typed class for Clone and Copy rather
            ''' than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name, so it only has effect once they exist. A name that is
            ''' not found leaves its field Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            End Sub
            
            ''' <summary>
            ''' Creates the four string columns in the order that ItemArray and the value-taking Add
            ''' overload rely on, then adds the key constraint and the column limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' The final True makes this unique constraint the primary key, which is what
                ' Rows.Find needs. Two rows may share any one or two of these values but not all
                ' three.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo, Me.columnPaymentEntity, Me.columnqCurrencyCode}, true))
                ' Every column is required and length-limited. E.g. a five-character qCurrencyCode
                ' or a 21-character qBankAccNo is rejected with an exception, and DBNull in any
                ' column is refused.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with this table's columns. It is not in Rows until one
            ''' of the Add methods is called, so it can be filled first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' Called by NewRow for every new row, so each row in this table is the typed class and
            ''' the CType casts elsewhere in the class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it must build
            ''' arrays of rows of the right type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' Each of the four row-event overrides lets the base class raise its general event
            ''' first, then raises the matching typed event with the row cast to the typed class and
            ''' the same action. The Is Nothing test skips building the event object when no handler
            ''' is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers of this event receive a row that has already been deleted, so reading its
            ''' current column values raises an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of leaving it in the
            ''' Deleted state, so no pending change remains for it. The deleting and deleted events
            ''' still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized alone: a sequence
            ''' of optional schema content followed by a diffgram element, plus fixed attributes
            ''' naming the dataset namespace and the table class. It also puts the dataset's schema
            ''' into xs unless an equal one is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is made only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' Any number of elements from the XML Schema namespace may come first, processed
                ' laxly, which is where an inline schema goes.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Exactly one diffgram element must then follow, since MinOccurs is 1 and
                ' MaxOccurs keeps its default of 1; it carries the row data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes let a reader tie the serialized content back to the
                ' dataset namespace and to this table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this target namespace, the dataset schema is added
                ' directly below; otherwise each existing schema for that namespace is compared
                ' with it first.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate is
                        ' written in turn into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2 so each candidate is compared on its own
                            ' rather than appended to the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The byte loop runs only when both written schemas have the same
                            ' length.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them positioned at
                                ' their end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte per pass and stops when the bytes
                                ' read differ or when s1 has no bytes left.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so type is returned
                                ' without adding the dataset schema to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched; the dataset
                ' schema is then added to xs before returning.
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
            Inherits TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Sets the table name before building the schema and wraps setup in BeginInit and
            ''' EndInit. InitClass adds nothing here, so the table starts with no columns.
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
            
            ''' <summary>
            ''' Takes settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' copied only when they differ from the owning DataSet's, so values the table merely
            ''' inherits stay inherited. table.DataSet is read, so the table passed in must belong
            ''' to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' Deserialization constructor: the base rebuilds the table from info, then InitVars
            ''' rebinds the typed column fields, of which this table has none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(False) hides it from designer property grids.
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
            ''' Returns the row at a position, cast to the typed row class; an index outside 0 to
            ''' Count - 1 makes Rows throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOPaymentModeCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three below are the typed forms of the row change events, each
            ''' carrying the row as paaDORDAVIOPaymentModeCalsavoLookUpRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanging As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanged As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's NewRow; Rows.Add rejects a row that already belongs
            ''' to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' With no columns the value array is empty, since New Object(-1) has length zero.
            ''' Setting ItemArray therefore changes nothing, and the call simply adds a blank row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Dim rowpaaDORDAVIOPaymentModeCalsavoLookUpRow As paaDORDAVIOPaymentModeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIOPaymentModeCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOPaymentModeCalsavoLookUpRow)
                Return rowpaaDORDAVIOPaymentModeCalsavoLookUpRow
            End Function
            
            ''' <summary>
            ''' Same pattern as the first table: the base copies the schema into an instance from
            ''' CreateInstance, and InitVars rebinds the typed fields on that copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As paaDORDAVIOPaymentModeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no columns to bind; Clone and the deserialization
            ''' constructor still call it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so this table gets no columns, key or constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row; it joins the table only through an Add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
                Return CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
