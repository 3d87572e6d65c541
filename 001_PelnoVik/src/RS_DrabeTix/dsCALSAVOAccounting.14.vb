' Defines typed DataTable classes nested in the dsCALSAVOAccounting DataSet. The
' spCreateBankInterestMonthEnd table turns the base row-change and row-delete notifications into
' typed events, and it builds the XML schema type used when the table is serialized. The
' aaDORDAVIOBankAccountCalsavo table holds bank account rows with fourteen columns, which are read
' through cached column fields that InitVars binds by column name. Both the deserializing
' constructor and Clone call InitVars so those fields point at the columns the instance actually
' holds. Rows are added either as a prepared row or from fourteen values in column order, and they
' are looked up by a four-value primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spCreateBankInterestMonthEndDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateBankInterestMonthEndRow)
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, so operations that build row arrays
        ''' for this table produce spCreateBankInterestMonthEndRow elements instead of plain
        ''' DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateBankInterestMonthEndRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first, so the untyped RowChanged event fires before the typed one,
        ''' then re-raises the same action with the row cast to its typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden Event field is the delegate behind the event and is Nothing when nobody
            ' subscribed, so the event-args object is only allocated when a handler will receive
            ' it.
            If (Not (Me.spCreateBankInterestMonthEndRowChangedEvent) Is Nothing) Then
                RaiseEvent spCreateBankInterestMonthEndRowChanged(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but it fires before the change is committed, so handlers
        ''' still see the row's values as they were before the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spCreateBankInterestMonthEndRowChangingEvent) Is Nothing) Then
                RaiseEvent spCreateBankInterestMonthEndRowChanging(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires, the row is in the Deleted state, so handlers that read its
        ''' fields must ask for the Original version, because reading the current values of a
        ''' deleted row throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spCreateBankInterestMonthEndRowDeletedEvent) Is Nothing) Then
                RaiseEvent spCreateBankInterestMonthEndRowDeleted(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still intact, so this is the last point where a handler can read
        ''' its current values before the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spCreateBankInterestMonthEndRowDeletingEvent) Is Nothing) Then
                RaiseEvent spCreateBankInterestMonthEndRowDeleting(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted as
        ''' row.Delete does, so a later adapter update has no pending delete for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for XML serialization. It describes the table as a sequence of an
        ''' optional inline XML Schema part followed by a required diffgram part, tagged with the
        ''' DataSet namespace and this table's type name. The full DataSet schema is added to xs
        ''' only when an identical schema is not already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any number
            ' of schema elements may precede the data.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 with the default MaxOccurs makes exactly one diffgram element
            ' mandatory; this element carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spCreateBankInterestMonthEndDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole DataSet, not just this table, is what gets registered; every
            ' table of the set therefore offers the same schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is serialized and
            ' compared byte for byte with the DataSet schema. For example, a second table of the
            ' same DataSet finds the schema the first table added, returns early, and registers no
            ' duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer be reused for every candidate schema
                        ' without leftover bytes from a longer previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be identical, so the byte
                        ' loop runs only on equal-length candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams together and stops at the first
                            ' differing byte or when s1 is exhausted. Equal lengths guarantee that
                            ' s2 never runs out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists for the namespace or none matched byte for byte; the
            ' DataSet schema is then added alongside any existing ones.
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
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so processing that the DataTable defers during
        ''' initialization, such as constraints and expression columns, runs once after the whole
        ''' column setup is in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOBankAccountCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows. The
        ''' table must belong to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrode its
            ' DataSet's value; otherwise they stay unset here and keep following whatever DataSet
            ' this table joins. Locale is compared by culture name.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' re-points the cached column fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, not a fresh lookup; it is Nothing until the field has been
        ''' bound, and every column property below follows the same rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DedicatedBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDedicatedBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultedBankLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultedBankLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultedBankForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultedBankFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultedBankDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultedBankDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankFlag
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
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids; the value is simply the current row count, which
        ''' includes rows marked Deleted but not yet accepted.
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
        ''' Casts the base row at the given position; an index outside 0 to Count - 1 throws from
        ''' the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, declared for handlers that want the row as
        ''' aaDORDAVIOBankAccountCalsavoRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountCalsavoRowChanging As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountCalsavoRowChanged As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountCalsavoRowDeleting As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOBankAccountCalsavoRowDeleted As aaDORDAVIOBankAccountCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already belong to a table;
        ''' otherwise Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoRow(ByVal row As aaDORDAVIOBankAccountCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameters must follow the table's column order exactly, because they are assigned
        ''' by position through ItemArray rather than by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOBankAccountCalsavoRow( _
                    ByVal qBankAccNo As String,  _
                    ByVal BankAccName As String,  _
                    ByVal qCPCode As String,  _
                    ByVal PaymentEntity As String,  _
                    ByVal BankGL As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal DedicatedBank As Short,  _
                    ByVal DefaultedBankLoc As Short,  _
                    ByVal DefaultedBankFor As Short,  _
                    ByVal DefaultedBankDist As Short,  _
                    ByVal BankFlag As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal qFundCode As String) As aaDORDAVIOBankAccountCalsavoRow
            Dim rowaaDORDAVIOBankAccountCalsavoRow As aaDORDAVIOBankAccountCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
            ' The position in this array is the column ordinal. For example, qCurrencyCode at
            ' index 5 lands in the sixth column, so reordering the columns without changing this
            ' array would silently put values in the wrong fields. The Short and Date arguments
            ' are boxed into Object here.
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy, qFundCode}
            rowaaDORDAVIOBankAccountCalsavoRow.ItemArray = columnValuesArray
            ' Adding runs the table's constraints, so a row whose key values duplicate an existing
            ' row's throws and is not added. The row is returned so callers can keep working with
            ' it after it is inserted.
            Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoRow)
            Return rowaaDORDAVIOBankAccountCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBankAccNoqCPCodePaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As aaDORDAVIOBankAccountCalsavoRow
            ' The four values are matched positionally against the table's primary key columns. A
            ' call with values that no row has returns Nothing rather than throwing; Rows.Find
            ' throws only when the table has no primary key at all.
            Return CType(Me.Rows.Find(New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}),aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOBankAccountCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOBankAccountCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
