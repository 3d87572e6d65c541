' Defines part of a typed DataSet: the remaining members of a table holding a fund name and code,
' a currency, a date and a total per row, and the constructors and column accessors of a second
' table. Rows come from NewRow, which the overridden NewRowFromBuilder turns into each table's
' typed row class, so the casts in the add and new-row helpers hold. InitClass creates the columns
' and their constraints, while InitVars only looks existing columns up by name; Clone relies on
' that after the base class has rebuilt the columns. Each row event override passes the base
' notification on as a typed event. The shared schema method gives XML serialization a table type
' and adds the dataset's schema to the caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Inherits TypedTableBase(Of sp_GenCashProjectionSummaryTotalSumSameDateRow)
            
            ''' <summary>
            ''' Attaches a row that was made by this table, normally through
            ''' Newsp_GenCashProjectionSummaryTotalSumSameDateRow; Rows.Add throws if the row
            ''' already belongs to a table, and column constraints such as the non-null FundName are
            ''' enforced at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal FundName As String, ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal TotalSum As Decimal) As sp_GenCashProjectionSummaryTotalSumSameDateRow
                ' NewRow goes through NewRowFromBuilder below, which is why the result can be cast
                ' to the typed row class without failing.
                Dim rowsp_GenCashProjectionSummaryTotalSumSameDateRow As sp_GenCashProjectionSummaryTotalSumSameDateRow = CType(Me.NewRow,sp_GenCashProjectionSummaryTotalSumSameDateRow)
                ' Values are matched to columns by position, so this order must stay the same as
                ' the order in which InitClass adds the columns: FundName, qFundCode,
                ' StockCurrency, SetDate, TotalSum.
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, StockCurrency, SetDate, TotalSum}
                ' TotalSum is a read-only column, but the row is still detached here, so its value
                ' can be set; once the row is added it can no longer be changed.
                rowsp_GenCashProjectionSummaryTotalSumSameDateRow.ItemArray = columnValuesArray
                ' If a constraint fails here, for example a StockCurrency longer than 3
                ' characters, the exception leaves the table unchanged and no row is returned.
                Me.Rows.Add(rowsp_GenCashProjectionSummaryTotalSumSameDateRow)
                Return rowsp_GenCashProjectionSummaryTotalSumSameDateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance,
                ' so the cast to this class succeeds; no rows are copied.
                Dim cln As sp_GenCashProjectionSummaryTotalSumSameDateDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
                ' Binds the copy's column fields to its own columns by name; without this they
                ' would not refer to the copy's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets Clone and other base-class copying
                ' produce this table type rather than a plain DataTable.
                Return New sp_GenCashProjectionSummaryTotalSumSameDateDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name only; a name that is not in the collection leaves the
                ' field Nothing instead of throwing, so renaming a column in InitClass requires
                ' the same change here.
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the columns in the order that the positional ItemArray in the add method
                ' depends on, keeping each field pointed at the column it created.
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSetDate = New DataColumn("SetDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New DataColumn("TotalSum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                ' FundName is the only column here that rejects DBNull; the other columns accept
                ' missing values.
                Me.columnFundName.AllowDBNull = false
                ' MaxLength limits are checked when a value is assigned, so a longer string is
                ' rejected rather than cut short.
                Me.columnFundName.MaxLength = 350
                Me.columnqFundCode.MaxLength = 15
                Me.columnStockCurrency.MaxLength = 3
                ' Read-only after a row joins the table, which matches TotalSum being settable
                ' only through the add method or a detached new row.
                Me.columnTotalSum.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummaryTotalSumSameDateRow() As sp_GenCashProjectionSummaryTotalSumSameDateRow
                ' Returns a detached typed row; it is not in the table until passed to the add
                ' method.
                Return CType(Me.NewRow,sp_GenCashProjectionSummaryTotalSumSameDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by NewRow for every new row, so every row in this table is of the typed
                ' class.
                Return New sp_GenCashProjectionSummaryTotalSumSameDateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds its typed row arrays.
                Return GetType(sp_GenCashProjectionSummaryTotalSumSameDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so untyped DataTable subscribers are notified before
                ' the typed event; the typed event is raised only when at least one handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed class.
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowChanged(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied, so handlers of the typed changing event see
                ' the row before the new values take effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowChanging(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After deletion the row is in the Deleted state, so handlers can read only its
                ' original values; reading current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleted(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised while the row still holds its current values, before it is marked
                ' deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleting(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow)
                ' Rows.Remove deletes the row and accepts the change at once, so unlike Delete no
                ' pending deletion is left for an update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used for this table when it is serialized on its own,
                ' and registers the dataset's schema with the caller's set.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' meaning the inline schema is optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one element from the diffgram namespace, which
                ' carries the row data; lax processing validates it only where a definition is
                ' known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the dataset namespace and this table's type name so a
                ' reader can tell which typed table the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionSummaryTotalSumSameDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to the set further down unless an existing schema
                ' with the same target namespace matches it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the dataset schema once; each candidate is then written into
                        ' s2 and compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 first keeps a previous candidate's bytes from staying in
                            ' the buffer when the next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are skipped without a byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, and the loop stops at the first
                                ' unequal pair; with 500-byte streams that first differ at offset
                                ' 37, s1.Position ends at 38, which is not 500, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 returns the type without adding dsSchema
                                ' to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both buffers on every exit, including the early
                        ' return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is not in the set or no candidate passed the
                ' comparison; adding dsSchema here leaves the set holding it for later calls.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetPlacementandProposeDealDataTable
            Inherits TypedTableBase(Of sp_GetPlacementandProposeDealRow)
            
            ''' <summary>
            ''' Initialization is bracketed by BeginInit and EndInit so the columns and constraints
            ''' set up in InitClass are completed as a single step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are created.
                Me.TableName = "sp_GetPlacementandProposeDeal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table, but only those that differ from its
                ' dataset's; table.DataSet must not be Nothing, or these comparisons throw.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so equal cultures held in different
                ' objects count as the same and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, unlike the three settings above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from serialized data before InitVars
                ' runs, so the columns it looks up already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field that the table's initialization binds to its
            ''' DataColumn; it returns Nothing until that binding has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityPrincipleColumn() As DataColumn
                Get
                    Return Me.columnMaturityPrinciple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnqCshType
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
            Public ReadOnly Property SourceBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnSourceBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column properties, this gives typed code direct access to the column
            ''' object, so it can be used in expressions or bindings without a name lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
