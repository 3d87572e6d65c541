' Defines two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet: one with
' three columns keyed on fund code plus month-end date, and one with no columns at all. Rows are
' built through NewRow, which the base table routes to NewRowFromBuilder so every row is the typed
' row class; the Add overloads fill ItemArray and append. InitClass creates the column fields for
' a fresh table, while InitVars re-binds them by name after Clone or deserialization, so it must
' run before typed column access on a copy. Base row events are re-raised as typed events, and
' GetTypedTableSchema supplies the XML schema used for serialization.
Namespace RenvaNor

Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetAutoWrapFeePaymentDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted, with the typed row and the
        ''' DataRowAction of the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleting As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base table has marked the row deleted; the row still
        ''' exists in the collection until changes are accepted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleted As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            ' The row must come from this table's NewRow and not already be in a collection; a row
            ' whose fund code and month-end date pair is already present breaks Constraint1 and is
            ' rejected when constraints are enforced.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetAutoWrapFeePaymentDataRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As String) As pGetAutoWrapFeePaymentDataRow
            ' The row is created detached, so nothing is validated against the table until the
            ' Rows.Add call below.
            Dim rowpGetAutoWrapFeePaymentDataRow As pGetAutoWrapFeePaymentDataRow = CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
            ' Value order must match column order from InitClass: position 0 is qFundCode, 1 is
            ' EOMDate, 2 is WrapFeePayDate; swapping the first two would put a String into the
            ' Date column and fail conversion.
            Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
            rowpGetAutoWrapFeePaymentDataRow.ItemArray = columnValuesArray
            ' Adding a second row with the same qFundCode and EOMDate as an existing one fails
            ' here on the unique key, leaving the table unchanged.
            Me.Rows.Add(rowpGetAutoWrapFeePaymentDataRow)
            Return rowpGetAutoWrapFeePaymentDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As pGetAutoWrapFeePaymentDataRow
            ' Rows.Find works because Constraint1 is the primary key; the key array must follow
            ' its column order, fund code then date, and Nothing comes back when no row matches.
            Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, so the cast is valid, but the
            ' copy's column fields stay empty until InitVars looks them up in its cloned Columns
            ' collection.
            Dim cln As pGetAutoWrapFeePaymentDataDataTable = CType(MyBase.Clone,pGetAutoWrapFeePaymentDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base operations that need a fresh table of the same kind call this override, which
            ' is why Clone returns this typed class rather than a plain DataTable.
            Return New pGetAutoWrapFeePaymentDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name, so a rename here must match the names given in InitClass
            ' or the field is left as Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Adding columns in this order fixes the ItemArray positions used by the Add overload
            ' that takes three values.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnWrapFeePayDate = New Global.System.Data.DataColumn("WrapFeePayDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            ' The final True makes this two-column unique constraint the table's primary key,
            ' which Find relies on; neither column alone needs to be unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
            ' Both key columns reject DBNull, so a row missing either fund code or month-end date
            ' cannot be added.
            Me.columnqFundCode.AllowDBNull = false
            ' Fund codes longer than 15 characters are refused when assigned to the column.
            Me.columnqFundCode.MaxLength = 15
            Me.columnEOMDate.AllowDBNull = false
            ' Once a row is in the table its WrapFeePayDate cannot be changed through the row; the
            ' value is limited to 1024 characters.
            Me.columnWrapFeePayDate.ReadOnly = true
            Me.columnWrapFeePayDate.MaxLength = 1024
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetAutoWrapFeePaymentDataRow() As pGetAutoWrapFeePaymentDataRow
            ' Returns a detached row; it only joins the table after being passed to the single-row
            ' Add overload.
            Return CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base table for every new row, which is what makes the casts from
            ' NewRow in this class succeed.
            Return New pGetAutoWrapFeePaymentDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, so typed row arrays can be created
            ' for it.
            Return GetType(pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is only built and raised when a handler is attached; its args carry
            ' the row cast to the typed row and the same action as the base event.
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanged(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so a typed handler that throws here can stop
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanging(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification first, then the typed Deleted event with the same action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleted(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification first, then the typed Deleting event; an exception from a handler
            ' can abort the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleting(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            ' Rows.Remove drops the row from the collection at once rather than marking it
            ' deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type describing a serialized table as an inline schema followed by
            ' a diffgram, and makes sure the DataSet's own schema is present in the given set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard allows any number of XML Schema elements, including none, and
            ' content is only validated where a schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires a diffgram element; MaxOccurs is left at its default of
            ' one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes record the DataSet namespace and this table's type name so a
            ' reader can map the XML back to this class.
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
            ' When the set already has schemas under the DataSet's target namespace, each is
            ' written to a stream and compared byte for byte with the DataSet schema to avoid
            ' adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The second stream is emptied before each candidate so leftover bytes
                        ' from a longer earlier schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length are compared; for two 500-byte
                        ' schemas, both streams are rewound and read in step until a byte differs
                        ' or the first stream reaches its end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of the first stream means every byte matched, so
                            ' the type is returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no stored schema matched, so
            ' the DataSet schema is added before returning.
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
        ''' Builds an empty table named spCreateBankInterestMonthEnd; BeginInit and EndInit bracket
        ''' InitClass, which adds no columns here.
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
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' DataSet's, so values matching the DataSet keep being inherited from it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and minimum capacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Restores the table from serialized data, then runs InitVars as the Clone path does.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count, hidden from property grids by the Browsable attribute.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateBankInterestMonthEndRow
            Get
                ' Indexing past the last row makes the underlying Rows collection throw rather
                ' than return Nothing.
                Return CType(Me.Rows(index),spCreateBankInterestMonthEndRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanging As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanged As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleting As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleted As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
            ' Appends a row made by this table's NewRow; a row already in a collection is refused.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            ' Takes no values because the table defines no columns; the new row is still created
            ' through NewRow so it is the typed row class.
            Dim rowspCreateBankInterestMonthEndRow As spCreateBankInterestMonthEndRow = CType(Me.NewRow,spCreateBankInterestMonthEndRow)
            ' A zero-length array matches the zero columns, so assigning it to ItemArray sets
            ' nothing.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateBankInterestMonthEndRow.ItemArray = columnValuesArray
            ' Each call appends one more empty row, so calling it three times on a new table gives
            ' a Count of 3.
            Me.Rows.Add(rowspCreateBankInterestMonthEndRow)
            Return rowspCreateBankInterestMonthEndRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone goes through CreateInstance, so the cast holds; InitVars is called for
            ' symmetry with the other table even though it binds nothing here.
            Dim cln As spCreateBankInterestMonthEndDataTable = CType(MyBase.Clone,spCreateBankInterestMonthEndDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Supplies the typed instance that the base Clone copies the schema into.
            Return New spCreateBankInterestMonthEndDataTable()
        End Function
        
        ''' <summary>
        ''' There are no column fields to re-bind, so this has nothing to do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' No columns are defined, so the table's schema stays empty after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            ' Returns a detached typed row that joins the table only through the single-row Add
            ' overload.
            Return CType(Me.NewRow,spCreateBankInterestMonthEndRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base table for each new row, which makes the casts in
            ' NewspCreateBankInterestMonthEndRow and the Item property valid.
            Return New spCreateBankInterestMonthEndRow(builder)
        End Function
        
    End Class
    
End Class

End Namespace
