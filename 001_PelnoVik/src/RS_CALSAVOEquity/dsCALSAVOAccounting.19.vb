' Defines two typed DataTables held by a typed DataSet: one for spCreateBankInterestMonthEnd rows
' and one for fourteen bank account columns with a four-part key. The first table runs each base
' DataTable row notification, then raises a typed event with the cast row when a handler is
' subscribed. It also builds the XML schema type that describes the table, and adds the DataSet's
' schema to the caller's schema set unless an equal schema is already there. The second table
' keeps DataColumn references in private fields that InitVars fills by column name. Any path that
' makes or restores an instance must run InitVars before the column properties are used.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spCreateBankInterestMonthEndDataTable
            Inherits TypedTableBase(Of spCreateBankInterestMonthEndRow)
            
            ''' <summary>
            ''' Tells the base DataTable which row class to build, so rows it creates for this table
            ''' are spCreateBankInterestMonthEndRow objects and the casts in the event methods below
            ''' hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateBankInterestMonthEndRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged listeners and the DataTable's
                ' own bookkeeping run before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing while no handler is attached, so the
                ' wrapper argument is only allocated when someone is listening.
                If (Not (Me.spCreateBankInterestMonthEndRowChangedEvent) Is Nothing) Then
                    ' Passes the same row, cast to the typed class, and the same DataRowAction
                    ' that the base notification carried.
                    RaiseEvent spCreateBankInterestMonthEndRowChanged(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied. The typed RowChanging event fires after the
                ' base handling, with the row cast the same way as in OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateBankInterestMonthEndRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowChanging(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs after a delete. The typed event follows the base notification, and the cast
                ' row is in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateBankInterestMonthEndRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowDeleted(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before a delete, so typed handlers still see the row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateBankInterestMonthEndRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateBankInterestMonthEndRowDeleting(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
                ' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete,
                ' which only marks it Deleted. A removed row is detached, so a later adapter
                ' update sends no delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This fresh DataSet is used only to read its Namespace and its serializable
                ' schema. No rows are loaded into it.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets the XML Schema
                ' wildcard appear any number of times, including none.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matched elements when a schema for them is known and
                ' skips them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' element from the diffgram namespace after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the type to the DataSet's namespace, so a
                ' reader can match it with dsSchema below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName records which typed table class the serialized content
                ' belongs to.
                attribute2.FixedValue = "spCreateBankInterestMonthEndDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace are they
                ' compared, so repeated calls for tables of the same DataSet do not add the same
                ' schema again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and used as the reference for
                        ' every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate, so bytes left from a longer
                            ' earlier candidate cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot hold the same bytes, so the byte
                            ' loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both streams are rewound because Write left their positions at
                                ' the end.
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first unequal pair
                                ' of bytes or when s1 is used up. The loop body is empty because
                                ' the comparison does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the candidate counts
                                ' as matching. The type is returned and dsSchema is not added.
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
                ' This point is reached when no schema exists for the namespace or no candidate
                ' matched. The DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBankAccountCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
            
            ''' <summary>
            ''' The column fields stay Nothing until InitVars runs. The typed column properties only
            ''' return these fields and never look the columns up again.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnBankAccName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnDedicatedBank As DataColumn
            
            Private columnDefaultedBankLoc As DataColumn
            
            Private columnDefaultedBankFor As DataColumn
            
            Private columnDefaultedBankDist As DataColumn
            
            Private columnBankFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqFundCode As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set first. InitClass then runs between BeginInit and EndInit,
                ' so the table's setup is finished when EndInit is called.
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Builds a table that copies table-level settings from an existing DataTable.
                ' Columns and rows are not copied here.
                MyBase.New
                Me.TableName = table.TableName
                ' The table passed in must belong to a DataSet, because its DataSet's properties
                ' are read with no check. CaseSensitive is copied only when it differs from the
                ' DataSet's value, so otherwise the setting stays inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their names through ToString. For example, a table
                ' using en-US inside a DataSet using fr-FR copies en-US.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when it overrides the DataSet's namespace, which
                ' keeps an inherited namespace inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values
                ' are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then binds the cached fields to them, and without that step every column
                ' property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Returns the column reference cached by InitVars. It can be used for indexed
                    ' row access or for building expressions without a lookup by name.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' This property is hidden from property grids. It gives the same number as Rows.Count.
            ''' </summary>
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoRow
                Get
                    ' An index outside 0 to Count-1 throws from the Rows collection. The cast is
                    ' valid because GetRowType makes every row of this typed class.
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. Handlers receive an
            ''' aaDORDAVIOBankAccountCalsavoRow directly.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowChanging As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowChanged As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowDeleting As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoRowDeleted As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table. Adding it runs the table's constraint checks.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qFundCode As String) As aaDORDAVIOBankAccountCalsavoRow
                ' NewRow makes a detached row of the typed class, with column defaults, so
                ' ItemArray can fill it before it joins the table.
                Dim rowaaDORDAVIOBankAccountCalsavoRow As aaDORDAVIOBankAccountCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
                ' The array order must match the column order, from qBankAccNo first to qFundCode
                ' last. The Short flags and the KeyInDate Date are boxed and converted to each
                ' column's type on assignment.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy, qFundCode}
                ' Setting ItemArray assigns every column in one step. A value that cannot convert
                ' to its column's type throws, and no row is added.
                rowaaDORDAVIOBankAccountCalsavoRow.ItemArray = columnValuesArray
                ' If the table has a primary key, a duplicate key throws ConstraintException here
                ' and the row stays detached.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoRow)
                Return rowaaDORDAVIOBankAccountCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNoqCPCodePaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As aaDORDAVIOBankAccountCalsavoRow
                ' Rows.Find expects a primary key made of these four columns in this order. It
                ' returns Nothing when no row matches, and it throws MissingPrimaryKeyException if
                ' the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}),aaDORDAVIOBankAccountCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but none of the rows. It creates the instance
                ' through CreateInstance, which is why this cast to the typed table succeeds.
                Dim cln As aaDORDAVIOBankAccountCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoDataTable)
                ' InitVars re-reads the column references from the clone's own Columns, so its
                ' typed properties do not point at the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a new table of the same kind, for
                ' example in Clone, so copies keep the typed class.
                Return New aaDORDAVIOBankAccountCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by its exact column name. If a name is not in Columns,
                ' the field is set to Nothing with no error, and later typed access through that
                ' field fails.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankAccName = MyBase.Columns("BankAccName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDedicatedBank = MyBase.Columns("DedicatedBank")
                Me.columnDefaultedBankLoc = MyBase.Columns("DefaultedBankLoc")
                Me.columnDefaultedBankFor = MyBase.Columns("DefaultedBankFor")
                Me.columnDefaultedBankDist = MyBase.Columns("DefaultedBankDist")
                Me.columnBankFlag = MyBase.Columns("BankFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
