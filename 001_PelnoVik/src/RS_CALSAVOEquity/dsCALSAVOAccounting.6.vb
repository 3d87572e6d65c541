' Defines part of the dsCALSAVOAccounting DataSet as two nested strongly typed tables. Their rows
' are always of their own row classes, because NewRowFromBuilder and GetRowType supply the row
' type that DataTable.NewRow builds, so every CType cast of NewRow or Rows(index) succeeds. The
' first table holds three non-null string columns keyed on qBankAccNo. It adds, finds and removes
' typed rows, re-raises the base row events with typed arguments, and uses GetTypedTableSchema to
' supply its XML schema while adding the DataSet schema to a schema set only when no matching copy
' is already there. The second table defines no columns. In both tables InitClass creates the
' columns and InitVars only rebinds the column fields by name, so InitVars must run again after
' Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted right after MyBase.OnRowDeleted, carrying the row cast to the
        ''' typed row class together with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            ' Rows.Add checks the table's constraints, so a row whose qBankAccNo is null or
            ' already present is rejected with an exception and is not added; the row must also
            ' have been created by this table's NewRow.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal PaymentEntity As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            ' NewRow builds the row through NewRowFromBuilder, so this cast cannot fail; the row
            ' stays detached until Rows.Add below.
            Dim rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            ' Values are assigned by position, so this order must match the order in which
            ' InitClass adds the columns: qBankAccNo, qCPCode, PaymentEntity.
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, qCPCode, PaymentEntity}
            ' A value longer than 20 characters breaks the MaxLength rule set in InitClass and is
            ' rejected with an exception.
            rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. For example, two calls with qBankAccNo "A1" make
            ' the second call throw and leave only the first row. The added row is returned so the
            ' caller can read or edit it.
            Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            Return rowpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            ' Rows.Find searches the primary key that Constraint1 sets in InitClass. The
            ' one-element array matches that single-column key, and Nothing comes back when no row
            ' has this qBankAccNo.
            Return CType(Me.Rows.Find(New Object() {qBankAccNo}),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and gives it copies of this
            ' table's columns, so the copy's column fields must be rebound by name to the columns
            ' it actually holds before it is returned.
            Dim cln As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone produce this typed class rather than a plain DataTable, which is
            ' what makes the CType in Clone succeed.
            Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks columns up by name instead of creating them, so these names must match the
            ' ones used in InitClass; a mismatch leaves the field Nothing.
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column holds String values, has no expression (Nothing), and is written as an
            ' XML element.
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntity)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByqBankAccNo and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
            ' qBankAccNo is non-null, unique and at most 20 characters long; the two columns below
            ' are also non-null and capped at 20 characters, but their values may repeat across
            ' rows.
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.Unique = true
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnPaymentEntity.AllowDBNull = false
            Me.columnPaymentEntity.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow() As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
            ' Returns a detached row with no values set; the caller fills it and passes it to the
            ' single-argument Add overload.
            Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this to build every row, which is why every row in this table
            ' is of the typed class.
            Return New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row class this table uses.
            Return GetType(paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event. The test on the hidden event field skips building the typed
            ' arguments when nobody has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged, but this runs while the change is still pending, before
            ' it is committed to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handler first, then the typed Deleted event, but only when at least one handler
            ' is attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the row is marked deleted, with the same base-first order and subscriber
            ' check as the other handlers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete is left for a later database update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table for XML schema export as a sequence of two lax wildcards, plus
            ' fixed attributes giving the DataSet namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance supplies only the namespace and the full DataSet schema used
            ' below.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, validated
            ' laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: at least one element from the diffgram namespace, the format
            ' DataSet uses to write rows together with their change state.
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
            attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema, which is added to xs unless a copy accepted as equal is
            ' already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace are compared; if xs has none, control
            ' goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds dsSchema serialized once, and each candidate schema is serialized
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 keeps bytes from the previous candidate out of this
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate with a different serialized length is skipped without a
                        ' byte-by-byte check.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the end of s1
                            ' or at the first pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' and dsSchema is not added again; repeated calls with the same set
                            ' therefore do not register duplicates.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate was accepted as equal; xs.Add
            ' then registers the DataSet schema.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before initialization. BeginInit and EndInit bracket InitClass,
            ' which adds no columns here, so the new table starts with an empty schema.
            Me.TableName = "paaDORDAVIOPaymentModeCalsavoLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ' copied only when they differ from that table's DataSet; otherwise this table keeps
            ' following its own DataSet's values. The source table must belong to a DataSet,
            ' because table.DataSet is dereferenced below.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the serialized state, and InitVars then rebinds the column fields;
            ' this table has no column fields, so the call does nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row still in the collection, including rows marked Deleted whose
                ' deletion has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOPaymentModeCalsavoLookUpRow
            Get
                ' Indexes by position in Rows, so an index outside 0 to Count - 1 throws. The cast
                ' holds because NewRowFromBuilder builds every row.
                Return CType(Me.Rows(index),paaDORDAVIOPaymentModeCalsavoLookUpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, declared so subscribers receive the typed row
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanging As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowChanged As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting As paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEventHandler
        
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
            Dim rowpaaDORDAVIOPaymentModeCalsavoLookUpRow As paaDORDAVIOPaymentModeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
            ' New Object(-1) {} is an empty array, matching a table with no columns, so the added
            ' row carries no values.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpaaDORDAVIOPaymentModeCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOPaymentModeCalsavoLookUpRow)
            Return rowpaaDORDAVIOPaymentModeCalsavoLookUpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paaDORDAVIOPaymentModeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOPaymentModeCalsavoLookUpDataTable)
            ' Same rebinding step as the first table's Clone, although InitVars has nothing to
            ' bind for this table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOPaymentModeCalsavoLookUpDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because the table has no column fields to bind, yet Clone and the deserializing
        ''' constructor still call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns or constraints, so the schema stays empty and rows added to this table
        ''' carry no data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOPaymentModeCalsavoLookUpRow() As paaDORDAVIOPaymentModeCalsavoLookUpRow
            ' Returns a detached typed row; it joins the table only through
            ' AddpaaDORDAVIOPaymentModeCalsavoLookUpRow or Rows.Add.
            Return CType(Me.NewRow,paaDORDAVIOPaymentModeCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow, so every row of this table is of the typed row class that the
            ' casts in Item and Add expect.
            Return New paaDORDAVIOPaymentModeCalsavoLookUpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Names the row class for the base table, matching the type built in
            ' NewRowFromBuilder.
            Return GetType(paaDORDAVIOPaymentModeCalsavoLookUpRow)
        End Function
        
    End Class
    
End Class
End Namespace
