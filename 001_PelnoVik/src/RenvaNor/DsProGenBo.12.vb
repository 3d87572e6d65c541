' Defines two strongly typed, single-row-style tables inside the DsProGenBo DataSet, each holding
' decimal totals: one with a single read-only TotFXGainsAmt column and one with six
' TotTran/TotExpenses columns. Rows are created through NewRow, which the NewRowFromBuilder and
' GetRowType overrides turn into the typed row class, then filled through ItemArray and appended
' with Rows.Add. Cached column fields are the shared state: they are bound by InitClass on
' construction and rebound by name through InitVars after cloning or deserialization, and the
' typed accessors read only those fields. Row change notifications pass through the base DataTable
' handlers first and are then re-raised as typed events. GetTypedTableSchema supplies the XML
' schema for serialization, adding the DataSet schema to the caller's schema set at most once per
' identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.IO
Imports System.ComponentModel

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
        Inherits TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base handling, and only when at least one handler is
        ''' attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleted As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewRow; Rows.Add throws if the row already belongs
        ''' to this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, returning the new row so the caller can
        ''' keep a typed reference to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexSettlementTrnSelectSumGainsRow(ByVal TotFXGainsAmt As Decimal) As pLorvoVexSettlementTrnSelectSumGainsRow
            Dim rowpLorvoVexSettlementTrnSelectSumGainsRow As pLorvoVexSettlementTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
            Dim columnValuesArray() As Object = New Object() {TotFXGainsAmt}
            ' The values are assigned while the row is still detached, before Rows.Add, which is
            ' when a column marked ReadOnly still accepts a value.
            rowpLorvoVexSettlementTrnSelectSumGainsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexSettlementTrnSelectSumGainsRow)
            Return rowpLorvoVexSettlementTrnSelectSumGainsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone produces its copy through CreateInstance, so the cast to this type
            ' holds; InitVars then rebinds the cached column field to the copy's own column by
            ' name.
            Dim cln As pLorvoVexSettlementTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexSettlementTrnSelectSumGainsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Overriding this keeps Clone and Copy producing this typed table rather than a plain
            ' DataTable, which the cast in Clone depends on.
            Return New pLorvoVexSettlementTrnSelectSumGainsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so a renamed or absent column leaves the field Nothing and
            ' the typed accessors return Nothing.
            Me.columnTotFXGainsAmt = MyBase.Columns("TotFXGainsAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column is created as an element-mapped decimal with no expression, so it holds
            ' stored values only.
            Me.columnTotFXGainsAmt = New DataColumn("TotFXGainsAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFXGainsAmt)
            ' Once a row is added, its TotFXGainsAmt value can no longer be changed; only detached
            ' rows, as in the Add function above, can receive it.
            Me.columnTotFXGainsAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexSettlementTrnSelectSumGainsRow() As pLorvoVexSettlementTrnSelectSumGainsRow
            ' The returned row is detached; it joins the table only after it is passed to the Add
            ' method.
            Return CType(Me.NewRow,pLorvoVexSettlementTrnSelectSumGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every NewRow call ends here, which is why the casts of NewRow results in this class
            ' succeed.
            Return New pLorvoVexSettlementTrnSelectSumGainsRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table holds.
            Return GetType(pLorvoVexSettlementTrnSelectSumGainsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so the table-level RowChanged event fires before the
            ' typed one.
            MyBase.OnRowChanged(e)
            ' The implicit Event backing field is Nothing when no handler is attached, so no event
            ' argument object is built in that case.
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanged(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern as OnRowChanged, but raised before the change is committed, so a
            ' handler that throws can stop it.
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowChanging(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row passed here is already in the Deleted state, so reading its current values
            ' in a handler throws.
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleted(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before deletion, while the row's values are still readable.
            If (Not (Me.pLorvoVexSettlementTrnSelectSumGainsRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementTrnSelectSumGainsRowDeleting(Me, New pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexSettlementTrnSelectSumGainsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexSettlementTrnSelectSumGainsRow(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow)
            ' Rows.Remove takes the row out of the collection altogether instead of leaving it
            ' marked Deleted, so no delete is pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a sequence of any number of XML Schema
        ''' elements followed by one diffgram element, with fixed attributes for the DataSet
        ''' namespace and the table type name. It also registers the whole DataSet schema in xs
        ''' unless an identical copy is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an unbounded maxOccurs is expressed on XmlSchemaAny.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of one requires exactly one diffgram element after the inline schema
            ' elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettlementTrnSelectSumGainsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the target namespace is already present, each schema registered under it is
            ' serialized and compared byte by byte with this DataSet's schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading a
                        ' byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step until the end of s1 or the first
                            ' differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the existing schema
                            ' is kept.
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged, so the same schema is not
                                ' added twice; the Finally block still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnSelectSumGainsDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectSumGainsRow)
        
        ''' <summary>
        ''' Sets the table name, then builds the columns between BeginInit and EndInit so
        ''' initialization completes as one unit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnSelectSumGains"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the owning
            ' DataSet's values, so otherwise they keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialization data, and InitVars
            ' then binds the cached column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field bound by InitClass or InitVars, and it is
        ''' Nothing if that binding has not run or the name was not found.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranProceedColumn() As DataColumn
            Get
                Return Me.columnTotTranProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranIncomeColumn() As DataColumn
            Get
                Return Me.columnTotTranIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranGainsColumn() As DataColumn
            Get
                Return Me.columnTotTranGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotExpensesColumn() As DataColumn
            Get
                Return Me.columnTotExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranFxGnLColumn() As DataColumn
            Get
                Return Me.columnTotTranFxGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotTranAmortAccreColumn() As DataColumn
            Get
                Return Me.columnTotTranAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectSumGainsRow
            Get
                ' The index is passed straight to Rows, so an index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectSumGainsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised from the OnRow overrides after the matching base
        ''' handlers run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowChanging As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowChanged As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleting As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectSumGainsRowDeleted As pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnSelectSumGainsRow(ByVal TotTranProceed As Decimal, ByVal TotTranIncome As Decimal, ByVal TotTranGains As Decimal, ByVal TotExpenses As Decimal, ByVal TotTranFxGnL As Decimal, ByVal TotTranAmortAccre As Decimal) As pLorvoVexPositionTrnSelectSumGainsRow
            Dim rowpLorvoVexPositionTrnSelectSumGainsRow As pLorvoVexPositionTrnSelectSumGainsRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
            Dim columnValuesArray() As Object = New Object() {TotTranProceed, TotTranIncome, TotTranGains, TotExpenses, TotTranFxGnL, TotTranAmortAccre}
            rowpLorvoVexPositionTrnSelectSumGainsRow.ItemArray = columnValuesArray
            ' The row is appended only after all six values are set, so the RowChanging and
            ' RowChanged handlers see a fully filled row.
            Me.Rows.Add(rowpLorvoVexPositionTrnSelectSumGainsRow)
            Return rowpLorvoVexPositionTrnSelectSumGainsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the other table, the base Clone builds the copy through CreateInstance, and
            ' InitVars rebinds all six column fields to the copy's columns.
            Dim cln As pLorvoVexPositionTrnSelectSumGainsDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectSumGainsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Keeps Clone and Copy producing this typed table, which the cast in Clone relies on.
            Return New pLorvoVexPositionTrnSelectSumGainsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by name, so a schema loaded without one of these columns
            ' leaves that field Nothing while the others still bind.
            Me.columnTotTranProceed = MyBase.Columns("TotTranProceed")
            Me.columnTotTranIncome = MyBase.Columns("TotTranIncome")
            Me.columnTotTranGains = MyBase.Columns("TotTranGains")
            Me.columnTotExpenses = MyBase.Columns("TotExpenses")
            Me.columnTotTranFxGnL = MyBase.Columns("TotTranFxGnL")
            Me.columnTotTranAmortAccre = MyBase.Columns("TotTranAmortAccre")
        End Sub
        
    End Class
    
End Class
End Namespace
