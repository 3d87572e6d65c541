' Defines two typed ADO.NET tables nested in the dsCALSAVOAccounting dataset. The first holds a
' fund code, a month-end date and a wrap fee pay date, keyed on the fund code and date pair; the
' second defines no columns at all. Each table creates its columns in InitClass and binds its
' column fields in InitVars, so Clone runs InitVars on every copy before the typed accessors are
' used. Row changes go through the base DataTable handlers first and are then raised again as
' typed events that carry the cast row and the action. GetTypedTableSchema supplies the XML schema
' for the first table and adds the dataset schema to the caller's set only when no matching copy
' is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class pGetAutoWrapFeePaymentDataDataTable
            Inherits TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the base table removes the row, so a handler still
            ''' sees the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetAutoWrapFeePaymentDataRowDeleting As pGetAutoWrapFeePaymentDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row is marked deleted, so its current values can
            ''' no longer be read and only original versions remain.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetAutoWrapFeePaymentDataRowDeleted As pGetAutoWrapFeePaymentDataRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call; the three arguments are placed by position,
            ''' so their order must match the column order set up in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetAutoWrapFeePaymentDataRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As String) As pGetAutoWrapFeePaymentDataRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows this table creates.
                Dim rowpGetAutoWrapFeePaymentDataRow As pGetAutoWrapFeePaymentDataRow = CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
                ' The row is still detached here, so WrapFeePayDate can be filled even though
                ' InitClass marks it read-only; later edits to that column on an attached row are
                ' refused.
                rowpGetAutoWrapFeePaymentDataRow.ItemArray = columnValuesArray
                ' Adding checks the constraints from InitClass: a Nothing fund code fails the
                ' AllowDBNull rule, and a second row with the same fund code and the same EOMDate
                ' as an existing row fails the unique key.
                Me.Rows.Add(rowpGetAutoWrapFeePaymentDataRow)
                Return rowpGetAutoWrapFeePaymentDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As pGetAutoWrapFeePaymentDataRow
                ' Rows.Find needs a primary key, and InitClass supplies one by creating
                ' Constraint1 with its primary-key flag set; the key values go in column order,
                ' and the result is Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),pGetAutoWrapFeePaymentDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not this class's column fields, so they
                ' stay unset until InitVars binds them to the copied columns.
                Dim cln As pGetAutoWrapFeePaymentDataDataTable = CType(MyBase.Clone,pGetAutoWrapFeePaymentDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pGetAutoWrapFeePaymentDataDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name rather than creating them, so it works on any instance
            ''' whose columns already exist; a name that is absent leaves its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
            End Sub
            
            ''' <summary>
            ''' Runs once, when a fresh table is built: it creates the columns in order, then the
            ''' key and the column rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeePayDate)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what FindByqFundCodeEOMDate relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits the stored string, so a fund code longer than 15 characters is
                ' rejected when it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnEOMDate.AllowDBNull = false
                ' Read-only applies once a row is part of the table; values are expected to be
                ' loaded or set before then.
                Me.columnWrapFeePayDate.ReadOnly = true
                Me.columnWrapFeePayDate.MaxLength = 1024
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetAutoWrapFeePaymentDataRow() As pGetAutoWrapFeePaymentDataRow
                Return CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row created through this table is the typed row
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetAutoWrapFeePaymentDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetAutoWrapFeePaymentDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so ordinary RowChanged subscribers are notified
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event wraps the same row and action, so a handler can check e.Action
                ' to tell an add from a change or commit.
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanged(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanging(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleted(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleting(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, with no Deleted state, so
            ''' the removal cannot be undone by RejectChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through the XmlSchemaProvider mechanism when the table is serialized; it
            ''' returns a complex type for the table and makes sure the dataset schema is present in
            ''' xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and schema of the containing
                ' dataset without touching any caller's data.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, so an inline schema may or may not come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' which is where the table's rows and change state travel.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes tie the serialized type to this dataset's namespace and to this
                ' table class name, so the reader can rebuild the right typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetAutoWrapFeePaymentDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already has schemas for the dataset's target namespace, each one is
                ' compared with the dataset schema so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1; each candidate is rewritten
                        ' into s2, which is cleared first so leftover bytes from an earlier
                        ' candidate cannot skew the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped at once; only
                            ' same-length pairs go on to the byte-by-byte check.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops either at the
                                ' end of s1 or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A match found here returns early without calling xs.Add, so
                                    ' the set keeps its existing copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the comparison returns
                        ' early, runs out of candidates or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not yet in xs or when no candidate matched, so the
                ' dataset schema is added beside any schemas already there.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateBankInterestMonthEndDataTable
            Inherits TypedTableBase(Of spCreateBankInterestMonthEndRow)
            
            ''' <summary>
            ''' Builds an empty table named spCreateBankInterestMonthEnd; BeginInit and EndInit
            ''' bracket InitClass so setup runs as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateBankInterestMonthEnd"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies a table's settings without its rows or columns; table.DataSet is read
            ''' directly, so the source table must belong to a dataset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source overrides
                ' its dataset's value; otherwise this table keeps following whatever dataset it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal.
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
            ''' Restores the table from serialized data, then calls InitVars so column fields are
            ''' bound the same way as after Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateBankInterestMonthEndRow
                Get
                    ' The index is passed straight to Rows, so an index outside zero to Count
                    ' minus one raises the collection's own range error.
                    Return CType(Me.Rows(index),spCreateBankInterestMonthEndRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateBankInterestMonthEndRowChanging As spCreateBankInterestMonthEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateBankInterestMonthEndRowChanged As spCreateBankInterestMonthEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateBankInterestMonthEndRowDeleting As spCreateBankInterestMonthEndRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateBankInterestMonthEndRowDeleted As spCreateBankInterestMonthEndRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' InitClass defines no columns, so the value array is empty and the added row carries
            ''' no data of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
                Dim row As spCreateBankInterestMonthEndRow = CType(Me.NewRow,spCreateBankInterestMonthEndRow)
                Dim columnValuesArray() As Object = New Object() {}
                row.ItemArray = columnValuesArray
                Me.Rows.Add(row)
                Return row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Clone runs InitVars on the copy to keep the same pattern as the other tables,
                ' though there are no column fields to bind here.
                Dim cln As spCreateBankInterestMonthEndDataTable = CType(MyBase.Clone,spCreateBankInterestMonthEndDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateBankInterestMonthEndDataTable()
            End Function
            
            ''' <summary>
            ''' Has nothing to bind because this table declares no column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Leaves the table without columns, so the constructor produces a table whose rows
            ''' hold no values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
                ' Creates a detached typed row; it joins the table only when passed to
                ' AddspCreateBankInterestMonthEndRow or Rows.Add.
                Return CType(Me.NewRow,spCreateBankInterestMonthEndRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow uses this to create rows, which keeps the casts in the typed accessors
                ' valid.
                Return New spCreateBankInterestMonthEndRow(builder)
            End Function
            
        End Class
        
    End Class
    
End Namespace
