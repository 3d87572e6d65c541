' Defines two strongly typed DataTables nested in the dsCALSAVOAccounting DataSet: one keyed by
' fund code and month-end date that holds a wrap-fee pay date, and one with no columns at all.
' Each table creates its columns in InitClass and rebinds its column fields in InitVars. Clone and
' the serialization constructor call InitVars because the base copy builds the columns without
' setting those fields. NewRow is routed by the base class to NewRowFromBuilder, so every row is
' of the typed row class. GetTypedTableSchema supplies the XML schema used when the table is
' serialized, and it adds the DataSet schema to the caller's set unless an identical copy is
' already there.
Imports System.Runtime.Serialization
Imports System.Xml.Schema


Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class pGetAutoWrapFeePaymentDataDataTable
        Inherits TypedTableBase(Of pGetAutoWrapFeePaymentDataRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is deleted, carrying the typed row and the
        ''' action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleting As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion, carrying the typed row and the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetAutoWrapFeePaymentDataRowDeleted As pGetAutoWrapFeePaymentDataRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that is already built. It should come from this table's NewRow, because
        ''' Rows.Add rejects a row that belongs to another table or has already been added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetAutoWrapFeePaymentDataRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As String) As pGetAutoWrapFeePaymentDataRow
            Dim rowpGetAutoWrapFeePaymentDataRow As pGetAutoWrapFeePaymentDataRow = CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
            ' Values map to the columns in the order InitClass creates them: qFundCode, then
            ' EOMDate, then WrapFeePayDate.
            Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
            rowpGetAutoWrapFeePaymentDataRow.ItemArray = columnValuesArray
            ' Adding the row enforces Constraint1 and the null rules. A duplicate (qFundCode,
            ' EOMDate) pair, or Nothing in either of those columns, makes Add throw, and the row
            ' stays out of the table.
            Me.Rows.Add(rowpGetAutoWrapFeePaymentDataRow)
            Return rowpGetAutoWrapFeePaymentDataRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As pGetAutoWrapFeePaymentDataRow
            ' Searches the primary key set in InitClass. Key values must be given as qFundCode
            ' then EOMDate, and the result is Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base copy builds its instance through CreateInstance but leaves the column
            ' fields unset, so InitVars binds them by name before the clone is returned.
            Dim cln As pGetAutoWrapFeePaymentDataDataTable = CType(MyBase.Clone,pGetAutoWrapFeePaymentDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base class an instance of this type when it copies the table, which lets
            ' the cast in Clone succeed.
            Return New pGetAutoWrapFeePaymentDataDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A name that is not in the collection leaves its field
            ' Nothing, so these names must match the ones used in InitClass.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            ' The final True makes this constraint the table's primary key, which
            ' FindByqFundCodeEOMDate searches. A primary key also forbids nulls in both columns.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' The limit is checked when a value is stored, so a fund code longer than 15
            ' characters is rejected.
            Me.columnqFundCode.MaxLength = 15
            Me.columnEOMDate.AllowDBNull = false
            ' Because the column is read-only, changing this value on a row that is already in the
            ' table throws ReadOnlyException.
            Me.columnWrapFeePayDate.ReadOnly = true
            Me.columnWrapFeePayDate.MaxLength = 1024
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetAutoWrapFeePaymentDataRow() As pGetAutoWrapFeePaymentDataRow
            ' Returns a detached typed row. It is not in Rows until it is passed to
            ' AddpGetAutoWrapFeePaymentDataRow.
            Return CType(Me.NewRow,pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this method, so every row the table creates is the typed row
            ' class that the casts in this class rely on.
            Return New pGetAutoWrapFeePaymentDataRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it when it creates row
            ' arrays.
            Return GetType(pGetAutoWrapFeePaymentDataRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the plain RowChanged event run before the
            ' typed ones.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, and e.Row is cast to the
            ' typed row for it.
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanged(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before a change is applied. Base RowChanging handlers fire first, then the
            ' typed event if it has a handler.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowChanging(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Forwards the base deletion notice to the typed Deleted event when a handler is
            ' attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleted(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Forwards the base notice to the typed Deleting event before the row is actually
            ' deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetAutoWrapFeePaymentDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetAutoWrapFeePaymentDataRowDeleting(Me, New pGetAutoWrapFeePaymentDataRowChangeEvent(CType(e.Row,pGetAutoWrapFeePaymentDataRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetAutoWrapFeePaymentDataRow(ByVal row As pGetAutoWrapFeePaymentDataRow)
            ' Rows.Remove deletes the row and drops it at once, so no Deleted row state is left to
            ' send to a database later. Call the row's Delete method when that state is needed.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds the schema type for this table. Its sequence allows any number of elements
            ' from the XML Schema namespace followed by one element from the diffgram namespace,
            ' and it carries fixed attributes that name the DataSet namespace and this table type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DataSet instance supplies both the namespace value and the full schema that is
            ' compared below.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded occurrences. Decimal.MaxValue is how an XmlSchemaParticle
            ' expresses unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once, and MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetAutoWrapFeePaymentDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is compared only with schemas in xs that share its target
            ' namespace, so that an existing copy is not added a second time.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    ' s1 holds the DataSet schema written once. Each candidate is then written
                    ' into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 discards the previous candidate, so each comparison starts
                        ' from an empty buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths serve as a quick precheck. For example, 2,000 bytes
                        ' against 1,998 bytes skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first byte that differs
                            ' or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed here whether the loop returns early, runs to its end
                    ' or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema in that namespace or when none of them matched.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit keep the table in initialization mode while InitClass sets up
            ' its schema.
            MyBase.New
            Me.TableName = "spCreateBankInterestMonthEnd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies table-level settings from the source table. CaseSensitive, Locale and
            ' Namespace are taken only where they differ from the source's DataSet. The source
            ' must belong to a DataSet, because table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialized data, and InitVars then
            ' rebinds the column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. It is hidden from property browsers.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateBankInterestMonthEndRow
            Get
                ' Casts the row at the position to the typed row. An index outside 0 to Count - 1
                ' throws from Rows.
                Return CType(Me.Rows(index),spCreateBankInterestMonthEndRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row in this table changes, carrying the typed row and the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanging As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row in this table has changed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowChanged As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row in this table is deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleting As spCreateBankInterestMonthEndRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row in this table has been deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateBankInterestMonthEndRowDeleted As spCreateBankInterestMonthEndRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateBankInterestMonthEndRow(ByVal row As spCreateBankInterestMonthEndRow)
            ' Appends a row made by this table's NewRow. A row from another table, or one already
            ' added, is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            Dim rowspCreateBankInterestMonthEndRow As spCreateBankInterestMonthEndRow = CType(Me.NewRow,spCreateBankInterestMonthEndRow)
            ' An upper bound of -1 gives a zero-length array. That fills the row completely,
            ' because the table defines no columns.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspCreateBankInterestMonthEndRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateBankInterestMonthEndRow)
            Return rowspCreateBankInterestMonthEndRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base copy goes through CreateInstance, and InitVars is then called on it the
            ' same way as for the other table.
            Dim cln As spCreateBankInterestMonthEndDataTable = CType(MyBase.Clone,spCreateBankInterestMonthEndDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base class an instance of this type so the cast in Clone succeeds.
            Return New spCreateBankInterestMonthEndDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because InitClass creates no columns, so there are no column fields to rebind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns and no constraints, so rows of this table carry no values and have no
        ''' key to search.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateBankInterestMonthEndRow() As spCreateBankInterestMonthEndRow
            ' Returns a detached typed row that is not in Rows until it is added.
            Return CType(Me.NewRow,spCreateBankInterestMonthEndRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this method, so each row is the typed row class that the casts
            ' in NewspCreateBankInterestMonthEndRow and the indexer expect.
            Return New spCreateBankInterestMonthEndRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
