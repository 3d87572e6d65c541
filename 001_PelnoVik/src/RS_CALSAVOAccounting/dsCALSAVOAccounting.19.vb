' Holds the row-event, removal and XML-schema members of the spCreateBankInterestMonthEnd table,
' plus the full aaDORDAVIOBankAccountCalsavo table with fourteen columns. The second table keeps a
' private DataColumn field for each column, and InitVars binds those fields by name to entries in
' the base Columns collection. InitVars runs after deserialization and after Clone, so the typed
' column properties always point at the columns of the instance in hand. Typed add, find and
' indexer members wrap the base Rows collection and cast its rows to the typed row class. The
' overridden row notifications call the base handler first and then raise a typed event with the
' same action.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVOAccounting
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class spCreateBankInterestMonthEndDataTable
        Inherits TypedTableBase(Of spCreateBankInterestMonthEndRow)
        
        ''' <summary>
        ''' Tells the base DataTable which row class to build, so rows it creates are
        ''' spCreateBankInterestMonthEndRow and the casts in the event overrides below succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spCreateBankInterestMonthEndRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged subscribers see the change
            ' before the typed event fires; the CType throws InvalidCastException if a row of
            ' another class ever reaches here.
            MyBase.OnRowChanged(e)
            RaiseEvent spCreateBankInterestMonthEndRowChanged(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed; an exception thrown from a handler of either
            ' the untyped or the typed event aborts the pending change.
            MyBase.OnRowChanging(e)
            RaiseEvent spCreateBankInterestMonthEndRowChanging(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Fires after deletion, when the row's state is Deleted, so handlers can no longer
            ' read its current column values without an exception.
            MyBase.OnRowDeleted(e)
            RaiseEvent spCreateBankInterestMonthEndRowDeleted(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Fires before deletion while the row's values are still readable; as with
            ' RowChanging, throwing here stops the delete.
            MyBase.OnRowDeleting(e)
            RaiseEvent spCreateBankInterestMonthEndRowDeleting(Me, New spCreateBankInterestMonthEndRowChangeEvent(CType(e.Row,spCreateBankInterestMonthEndRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no pending delete is
            ' left for a later adapter update; use the row's Delete method when the deletion must
            ' be sent back.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML type for this table: a sequence of any XSD-namespace elements followed
        ''' by one diffgram element, plus fixed namespace and tableTypeName attributes. As a side
        ''' effect, it adds the dataset's schema to xs unless a byte-identical schema is already
        ''' registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs, so any number
            ' of schema elements, including none, may precede the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is required.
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
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for this namespace is a comparison needed;
            ' otherwise the code falls through and adds the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema's serialized bytes once; each candidate is
                    ' serialized into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer be reused for every candidate, so bytes
                        ' from a longer earlier schema never linger past the new content.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap prefilter: for example, a 1200-byte s1 against
                        ' an 1180-byte candidate skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' first differing byte or when s1 is exhausted. Because the lengths
                            ' are equal, s2 never reaches its end first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and returning here avoids adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both memory
                    ' streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte.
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
        ''' Each column field is Nothing until InitVars assigns it (or InitClass, where the
        ''' constructor calls it); the public column properties simply return these fields.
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
            ' The base constructor runs first. The table name is then set, and InitClass is called
            ' between BeginInit and EndInit so its setup runs as a single initialization batch.
            MyBase.New
            Me.TableName = "aaDORDAVIOBankAccountCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table, not its columns or rows;
            ' table.DataSet must be non-null, or the comparisons below throw.
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when the source table overrides its dataset's value, so
            ' otherwise this table keeps inheriting from whatever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name, so two distinct CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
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
            ' The base deserializing constructor restores the columns, and InitVars then rebinds
            ' the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field cached by InitVars, so it is Nothing if that
        ''' column name is not present in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted, so this may exceed
                ' the number of rows a loop over live data would use.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoRow
            Get
                ' An index outside 0 to Count minus 1 throws from the Rows collection; a deleted
                ' row at a valid index is still returned.
                Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events, whose handlers receive an
        ''' aaDORDAVIOBankAccountCalsavoRow rather than a plain DataRow.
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
            ' Rows.Add throws if the row already belongs to a table or if it breaks a constraint
            ' such as a duplicate key.
            Me.Rows.Add(row)
        End Sub
        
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
            ' NewRow yields a detached row with column defaults. ItemArray then fills it by
            ' position, so the array order must match the column order; for example,
            ' DedicatedBank, the seventh value, lands in column index 6.
            Dim rowaaDORDAVIOBankAccountCalsavoRow As aaDORDAVIOBankAccountCalsavoRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy, qFundCode}
            rowaaDORDAVIOBankAccountCalsavoRow.ItemArray = columnValuesArray
            ' Adding is the step that enforces constraints, so a duplicate key surfaces here as an
            ' exception and the row is not added.
            Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoRow)
            Return rowaaDORDAVIOBankAccountCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBankAccNoqCPCodePaymentEntityqCurrencyCode(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal qCurrencyCode As String) As aaDORDAVIOBankAccountCalsavoRow
            ' Rows.Find needs a primary key on the table and matches these four values in the
            ' key's column order; it returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {qBankAccNo, qCPCode, PaymentEntity, qCurrencyCode}),aaDORDAVIOBankAccountCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema through CreateInstance, and InitVars then points
            ' the cached fields at the clone's own columns rather than leaving them stale.
            Dim cln As aaDORDAVIOBankAccountCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base Clone and Copy so the new table is this typed class instead of a
            ' plain DataTable.
            Return New aaDORDAVIOBankAccountCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The string lookup returns Nothing for a name that is not in Columns, so renaming a
            ' column requires changing the matching string here.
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
