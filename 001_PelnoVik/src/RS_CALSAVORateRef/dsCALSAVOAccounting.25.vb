' Two typed tables nested in a typed DataSet hold rows from stored-procedure results. The first
' table holds rows keyed by a fund code and a month-end date, plus a read-only pay-date text
' column. Its composite key comes from the primary-key constraint built in InitClass, and
' FindByqFundCodeEOMDate depends on that key. The second table defines no columns, so its rows
' carry no values. In both tables, Clone and the deserializing constructor call InitVars so the
' column fields point at the columns the table actually owns, and row-change hooks pass base
' events on as typed events.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetAutoWrapFeePaymentDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleting after the base handler has run, with the row cast to the typed
        ''' row and the action from the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleting As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleted As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetAutoWrapFeePaymentDataRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As String) As pGetAutoWrapFeePaymentDataRow
            ' The array order must match the column order set up in InitClass (qFundCode, EOMDate,
            ' WrapFeePayDate), because ItemArray assigns values by position.
            Dim rowpGetAutoWrapFeePaymentDataRow As pGetAutoWrapFeePaymentDataRow = CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
            rowpGetAutoWrapFeePaymentDataRow.ItemArray = columnValuesArray
            ' Adding checks the key constraint, so a second call with the same fund code and the
            ' same date throws, and the table keeps only the first row.
            Me.Rows.Add(rowpGetAutoWrapFeePaymentDataRow)
            Return rowpGetAutoWrapFeePaymentDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As pGetAutoWrapFeePaymentDataRow
            ' Rows.Find searches the primary key that InitClass declares, so the values must be
            ' given in key order. It returns Nothing when no row matches. Dates are compared
            ' exactly, so a value with a time part will not match a stored midnight date.
            Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema, not the data. InitVars then sets the copy's column
            ' fields to the columns found by name in its own Columns collection, so typed
            ' accessors on the clone read the clone's columns.
            Dim cln As pGetAutoWrapFeePaymentDataDataTable = CType(MyBase.Clone,pGetAutoWrapFeePaymentDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new table of this exact type, for
            ' example while cloning, so the copy keeps its typed rows and events.
            Return New pGetAutoWrapFeePaymentDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these names must match those in InitClass. If a
            ' column is missing, as can happen after loading a schema without it, the field
            ' becomes Nothing instead of throwing here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's position in ItemArray, which
            ' AddpGetAutoWrapFeePaymentDataRow relies on.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnWrapFeePayDate = New Global.System.Data.DataColumn("WrapFeePayDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            ' The final True makes this constraint the table's primary key on (qFundCode,
            ' EOMDate), which Rows.Find needs. Adding a duplicate pair raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
            ' Both key columns reject DBNull, so a row cannot be added until both values are set.
            Me.columnqFundCode.AllowDBNull = false
            ' A fund code longer than 15 characters is rejected when it is assigned, for example a
            ' 16-character string.
            Me.columnqFundCode.MaxLength = 15
            Me.columnEOMDate.AllowDBNull = false
            ' Once a row is in the table, assigning to this column throws. Its values are expected
            ' to come from loading data, not from editing a row.
            Me.columnWrapFeePayDate.ReadOnly = true
            Me.columnWrapFeePayDate.MaxLength = 1024
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetAutoWrapFeePaymentDataRow() As pGetAutoWrapFeePaymentDataRow
            ' Returns a detached row with default values. It joins the table only when it is
            ' passed to the AddpGetAutoWrapFeePaymentDataRow overload that takes a row.
            Return CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow goes through this builder, which is why every row of this table can be cast
            ' to the typed row, as the other methods here do.
            Return New pGetAutoWrapFeePaymentDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it creates typed row arrays.
            Return GetType(pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the untyped RowChanged event run before
            ' the typed one. The Nothing test on the event's backing field skips creating event
            ' arguments when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanged(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so a typed handler that throws here stops the
            ' change, just as an untyped handler can.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanging(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after the row is marked deleted, so a handler can still see the row object, but
            ' not its current field values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleted(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, so a handler that throws here stops the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleting(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            ' Unlike calling Delete on the row, removing it leaves no row in deleted state, so
            ' change tracking has nothing to send back to the database for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' This wildcard allows zero or more elements from the XML Schema namespace, which lets
            ' an inline schema come before the data. Lax processing validates those elements only
            ' when a definition is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' A diffgram element must appear at least once; the table's rows and changes are
            ' carried inside it.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table's type name, so a reader
            ' can tie the XML to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetAutoWrapFeePaymentDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The set may already hold a schema for this namespace from another table of the same
            ' dataset. In that case the code compares serialized bytes, so an identical copy is
            ' not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each candidate keeps bytes from an earlier candidate
                        ' out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte-by-byte comparison
                        ' runs only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first byte that differs or at the end of s1.
                            ' For two equal 500-byte schemas, the position reaches 500, so the
                            ' check below returns without adding anything.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent or no stored schema matched byte for
            ' byte, so the dataset schema is added once here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spCreateBankInterestMonthEndDataTable
        Inherits Global.System.Data.TypedTableBase(Of spCreateBankInterestMonthEndRow)
        
        ''' <summary>
        ''' The table name is set before initialization. BeginInit and EndInit wrap InitClass, which
        ''' adds nothing here, so a new table has no columns and no constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spCreateBankInterestMonthEnd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the state from the serialization data. InitVars then
            ' rebinds the column fields, which do nothing for this column-less table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateBankInterestMonthEndRow
            Get
                ' The row is cast to the typed row. An index outside 0 to Count minus one throws
                ' from the row collection.
                Return CType(Me.Rows(index),spCreateBankInterestMonthEndRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanging As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanged As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleting As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleted As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            ' The value array is empty because the table has no columns. With no key or
            ' constraint, each call adds another valueless row.
            Dim rowspCreateBankInterestMonthEndRow As spCreateBankInterestMonthEndRow = CType(Me.NewRow,spCreateBankInterestMonthEndRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateBankInterestMonthEndRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateBankInterestMonthEndRow)
            Return rowspCreateBankInterestMonthEndRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is rebound through InitVars in the same way as the other table, even though
            ' this InitVars has nothing to set.
            Dim cln As spCreateBankInterestMonthEndDataTable = CType(MyBase.Clone,spCreateBankInterestMonthEndDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spCreateBankInterestMonthEndDataTable()
        End Function
        
        ''' <summary>
        ''' The body is empty because this table keeps no column fields to rebind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' The body is empty, which is why the table has no columns and rows created through it
        ''' hold no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            ' Returns a detached typed row that stays outside the table until it is passed to the
            ' AddspCreateBankInterestMonthEndRow overload that takes a row.
            Return CType(Me.NewRow,spCreateBankInterestMonthEndRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow relies on this builder so that the cast in NewspCreateBankInterestMonthEndRow
            ' and in the Item property succeeds.
            Return New spCreateBankInterestMonthEndRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
