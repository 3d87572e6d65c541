' Defines members of two strongly typed tables nested in the DsProGenBo DataSet:
' pPriceChangeCheckDataTable and sp_GetRebateAmtListDataTable. Each table creates its DataColumn
' objects in InitClass when it is constructed. InitVars instead looks up columns that already
' exist by name, after deserialization or cloning. Rows come from NewRow, which calls the
' NewRowFromBuilder override, so each row is the table's typed row class. The base row
' notifications are passed on as typed events, and GetTypedTableSchema adds the dataset schema to
' a schema set unless a byte-matching copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pPriceChangeCheckDataTable
        Inherits TypedTableBase(Of pPriceChangeCheckRow)
        
        ''' <summary>
        ''' Creates the 18 columns of pPriceChangeCheck and adds them to the base collection.
        ''' Ordinals follow this order, so any positional access such as ItemArray must use it:
        ''' qStockCode is 0 and Alert is 17.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so in XML each value is written as a child
            ' element rather than as an attribute.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnABFCorpEvent = New DataColumn("ABFCorpEvent", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABFCorpEvent)
            ' Two parallel groups of five Decimal columns follow, one with the _1 suffix and one
            ' with _2. Each group has the same name stems in the same order.
            Me.columnMV_1 = New DataColumn("MV_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV_1)
            Me.columnPriceFC_1 = New DataColumn("PriceFC_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFC_1)
            Me.columnPriceSC_1 = New DataColumn("PriceSC_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSC_1)
            Me.columnUFV_1 = New DataColumn("UFV_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV_1)
            Me.columnValGain_1 = New DataColumn("ValGain_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGain_1)
            Me.columnMV_2 = New DataColumn("MV_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV_2)
            Me.columnPriceFC_2 = New DataColumn("PriceFC_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFC_2)
            Me.columnPriceSC_2 = New DataColumn("PriceSC_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSC_2)
            Me.columnUFV_2 = New DataColumn("UFV_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV_2)
            Me.columnValGain_2 = New DataColumn("ValGain_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGain_2)
            ' These three change columns are Double, unlike the Decimal groups above. Arithmetic
            ' that mixes them with the _1 or _2 values needs an explicit conversion, and Option
            ' Strict Off will let a narrowing conversion through silently.
            Me.columnABFChange = New DataColumn("ABFChange", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABFChange)
            Me.columnPriceChangeFC = New DataColumn("PriceChangeFC", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeFC)
            Me.columnPriceChangeSC = New DataColumn("PriceChangeSC", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeSC)
            ' Alert is the only Int32 column in this table.
            Me.columnAlert = New DataColumn("Alert", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlert)
            ' MaxLength limits the string values this column accepts. A string longer than 50
            ' characters is rejected when it is assigned to the row.
            Me.columnqStockCode.MaxLength = 50
            ' A ReadOnly column can still be filled while a row is detached. Once the row belongs
            ' to the table, changing the value throws ReadOnlyException, so only qStockCode,
            ' Description and ABFCorpEvent stay editable after the row is added.
            Me.columnqAssetClass.ReadOnly = true
            Me.columnqAssetClass.MaxLength = 3
            Me.columnDescription.MaxLength = 500
            Me.columnABFCorpEvent.MaxLength = 5
            ' Every numeric column from here to Alert is read-only. Their values must be supplied
            ' before the row is added, or by loading data into the table.
            Me.columnMV_1.ReadOnly = true
            Me.columnPriceFC_1.ReadOnly = true
            Me.columnPriceSC_1.ReadOnly = true
            Me.columnUFV_1.ReadOnly = true
            Me.columnValGain_1.ReadOnly = true
            Me.columnMV_2.ReadOnly = true
            Me.columnPriceFC_2.ReadOnly = true
            Me.columnPriceSC_2.ReadOnly = true
            Me.columnUFV_2.ReadOnly = true
            Me.columnValGain_2.ReadOnly = true
            Me.columnABFChange.ReadOnly = true
            Me.columnPriceChangeFC.ReadOnly = true
            Me.columnPriceChangeSC.ReadOnly = true
            Me.columnAlert.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that holds the table's schema and defaults. It joins the
        ''' table only when it is passed to Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpPriceChangeCheckRow() As pPriceChangeCheckRow
            ' NewRow builds the row through the NewRowFromBuilder override below, so this cast
            ' always succeeds.
            Return CType(Me.NewRow,pPriceChangeCheckRow)
        End Function
        
        ''' <summary>
        ''' Overrides the base factory hook so that each row the table creates, whether from NewRow
        ''' or during a load, is a pPriceChangeCheckRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pPriceChangeCheckRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it needs typed row arrays, for example from Select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pPriceChangeCheckRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed Changed event for the same row
        ''' and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's handler field so that no event-argument object is allocated when
            ' nobody has subscribed.
            If (Not (Me.pPriceChangeCheckRowChangedEvent) Is Nothing) Then
                ' The cast is valid because NewRowFromBuilder is the only path that creates rows
                ' for this table.
                RaiseEvent pPriceChangeCheckRowChanged(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before the change is committed. An exception thrown by a handler
        ''' propagates out of the attempted change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pPriceChangeCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent pPriceChangeCheckRowChanging(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted. The row is still in Rows, in the Deleted state,
        ''' until AcceptChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pPriceChangeCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent pPriceChangeCheckRowDeleted(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, which lets a handler abort by throwing, as the Changing event
        ''' does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pPriceChangeCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent pPriceChangeCheckRowDeleting(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No pending delete is left behind for later change tracking, unlike row.Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepPriceChangeCheckRow(ByVal row As pPriceChangeCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that represents this table in serialized output. It also
        ''' registers the owning dataset's schema in xs so that types can be resolved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The complex type holds a sequence with two wildcard particles and two fixed
            ' attributes, which together describe a table wrapped in its dataset schema and a
            ' diffgram.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created here only to read its Namespace and its serializable
            ' schema. None of its data is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue lets any number of XML Schema
            ' elements appear, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard accepts content from the diffgram namespace.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes this element required. MaxOccurs keeps its default of 1, so
            ' exactly one is allowed.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to the dataset's namespace, so a reader can
            ' match the serialized table to DsProGenBo.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Records the typed table name as a fixed attribute value alongside the namespace.
            attribute2.FixedValue = "pPriceChangeCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The TargetNamespace of this schema is the key used to look up schemas already
            ' present in xs.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when xs already holds some schema in the same target
            ' namespace. Otherwise the code falls through and adds dsSchema directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two buffers hold serialized schema text: s1 keeps the dataset schema and s2 is
                ' refilled for each candidate.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, outside the loop, because it is compared
                    ' against every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero clears the previous candidate's bytes, so one
                        ' stream is reused for each schema in the loop.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for any candidate that
                        ' cannot match. For example, a 10-byte s1 is never compared byte by byte
                        ' with a 12-byte s2.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because the Write calls left their
                            ' positions at the end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or when
                            ' ReadByte returns different values.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the candidate counts as a match
                            ' and no new schema is added.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside the Try still runs the Finally block, so
                                ' both streams are closed.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases both streams on every exit path, including
                    ' exceptions thrown by the Write calls or the enumerator.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in the namespace matched. Adding dsSchema makes the table
            ' type resolvable from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetRebateAmtListDataTable
        Inherits TypedTableBase(Of sp_GetRebateAmtListRow)
        
        ''' <summary>
        ''' These column fields are Nothing until InitClass or InitVars assigns them. Typed row
        ''' accessors that read them fail before then.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnRebateFeeRate As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRebateAmt As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named sp_GetRebateAmtList that has its full column set and
        ''' constraints.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetRebateAmtList"
            ' BeginInit and EndInit bracket InitClass, so the columns and the unique constraint
            ' are set up inside the table's initialization phase.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table. No columns are copied, so the
        ''' column fields stay Nothing until InitVars runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read without a null check, so the source table must belong to a
            ' DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when it differs from the dataset's, judged by culture name
            ' through ToString. Otherwise the table inherits the dataset's locale.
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
        ''' Serialization constructor. The base restores the columns and rows, and InitVars then
        ''' binds the fields to the restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the bound DataColumn objects for use in Select filters,
        ''' sorts and typed row accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateAmtColumn() As DataColumn
            Get
                Return Me.columnRebateAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so it can be
        ''' larger than the number of live rows.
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
        ''' Indexes into Rows by position and casts to the typed row. An index outside 0 to Count
        ''' minus 1 throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetRebateAmtListRow
            Get
                Return CType(Me.Rows(index),sp_GetRebateAmtListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides in this class. Handlers
        ''' receive the typed row and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowChanging As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowChanged As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowDeleting As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowDeleted As sp_GetRebateAmtListRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must be detached. Adding a row that is
        ''' already attached, or that was made by another table, throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetRebateAmtListRow(ByVal row As sp_GetRebateAmtListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row, fills all five values by position and adds it to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetRebateAmtListRow(ByVal qStockCode As String, ByVal qFundCode As String, ByVal RebateFeeRate As Decimal, ByVal MarketValueFC As Decimal, ByVal RebateAmt As Decimal) As sp_GetRebateAmtListRow
            Dim rowsp_GetRebateAmtListRow As sp_GetRebateAmtListRow = CType(Me.NewRow,sp_GetRebateAmtListRow)
            ' Values follow the column order in InitClass. For example, ("X1", "F1", 0.5D, 1000D,
            ' 5D) fills qStockCode through RebateAmt. A later call with "X1" fails at Rows.Add on
            ' the unique constraint.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, RebateFeeRate, MarketValueFC, RebateAmt}
            ' Setting ItemArray while the row is detached is what allows the read-only RebateAmt
            ' column to receive its value.
            rowsp_GetRebateAmtListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GetRebateAmtListRow)
            Return rowsp_GetRebateAmtListRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, creating the new table through CreateInstance.
        ''' InitVars then binds the clone's fields, which would otherwise stay Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_GetRebateAmtListDataTable = CType(MyBase.Clone,sp_GetRebateAmtListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone and other base operations call this to get the typed subclass instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_GetRebateAmtListDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the fields by column name. A name that is absent from the collection leaves its
        ''' field as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnRebateAmt = MyBase.Columns("RebateAmt")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in ordinal order, then applies the uniqueness, null and length
        ''' rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnRebateFeeRate = New DataColumn("RebateFeeRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnRebateAmt = New DataColumn("RebateAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateAmt)
            ' The constraint named Constraint1 makes qStockCode unique within this table. The
            ' false argument means it is not a primary key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, false))
            Me.columnqStockCode.Unique = true
            Me.columnqStockCode.MaxLength = 50
            ' qFundCode and MarketValueFC reject DBNull, so a row that leaves either one unset
            ' fails when it is added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnMarketValueFC.AllowDBNull = false
            ' RebateAmt can be set only before the row joins the table, for example through
            ' ItemArray in the Add overload.
            Me.columnRebateAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetRebateAmtListRow() As sp_GetRebateAmtListRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds.
            Return CType(Me.NewRow,sp_GetRebateAmtListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a sp_GetRebateAmtListRow, which keeps the casts in
            ' Item and the event overrides valid.
            Return New sp_GetRebateAmtListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it builds typed row arrays.
            Return GetType(sp_GetRebateAmtListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run first. The typed Changed event follows only when it has
            ' subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetRebateAmtListRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetRebateAmtListRowChanged(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' A typed handler that throws here aborts the pending change, because Changing fires
            ' before the change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetRebateAmtListRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetRebateAmtListRowChanging(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
