' Defines two tables inside the DsProCshFo DataSet: CashPoolFundDataTable, whose rows are keyed by
' S_Name, and sp_GenCashPoolFundComponentDataTable, named after the sp_GenCashPoolFundComponent
' result it holds. Each table keeps typed references to its columns in private fields, and those
' fields are only valid while they point at the columns the base DataTable actually holds. That
' matters whenever the base class creates columns itself, as in Clone and deserialization, after
' which the fields must be looked up again by name. Typed add, find and remove helpers pass
' through to the base row collection, and each base row event is re-raised as a typed event after
' the base handlers have run.
Option Strict On
Option Explicit On


Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CashPoolFundDataTable
        Inherits Global.System.Data.TypedTableBase(Of CashPoolFundRow)
        
        ''' <summary>
        ''' The typed row events below are raised only from the matching On* overrides further down,
        ''' and only once the base DataTable has already notified its own untyped handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CashPoolFundRowChanged As CashPoolFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CashPoolFundRowDeleting As CashPoolFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CashPoolFundRowDeleted As CashPoolFundRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that is already built, normally one from NewCashPoolFundRow. The base
        ''' collection rejects a row that belongs to another table or is already attached, a second
        ''' row with an existing S_Name breaks Constraint1, and a Nothing value in any column marked
        ''' AllowDBNull = false also fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCashPoolFundRow(ByVal row As CashPoolFundRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCashPoolFundRow(ByVal qFundCode As String, ByVal FundName As String, ByVal FundDesc As String, ByVal FundCurrency As String, ByVal PricingCurrency As String, ByVal Price As Double, ByVal GroupDesc As String, ByVal S_Name As String) As CashPoolFundRow
            ' NewRow goes through NewRowFromBuilder, so the object really is a CashPoolFundRow and
            ' this cast cannot fail.
            Dim rowCashPoolFundRow As CashPoolFundRow = CType(Me.NewRow,CashPoolFundRow)
            ' The array positions must follow the order in which InitClass adds the columns. For
            ' example, index 5 is Price because Price is the sixth column added, so reordering
            ' either list silently puts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundDesc, FundCurrency, PricingCurrency, Price, GroupDesc, S_Name}
            ' Assigning ItemArray checks each value against its column's type, MaxLength and null
            ' rule. A failure throws before the row is added to the table.
            rowCashPoolFundRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCashPoolFundRow)
            Return rowCashPoolFundRow
        End Function
        
        ''' <summary>
        ''' S_Name is the primary key, so this is a keyed lookup rather than a scan. It returns
        ''' Nothing when no row has that S_Name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByS_Name(ByVal S_Name As String) As CashPoolFundRow
            ' Rows.Find works only because Constraint1 in InitClass is created as a primary key.
            ' Without that key, this call throws instead of searching.
            Return CType(Me.Rows.Find(New Object() {S_Name}),CashPoolFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and then adds new column
            ' objects to it. The copy's private column fields are therefore still empty at this
            ' point.
            Dim cln As CashPoolFundDataTable = CType(MyBase.Clone,CashPoolFundDataTable)
            ' Rebinds the copy's column fields to its own columns. If this is skipped, the copy's
            ' *Column properties return Nothing or point at nothing useful.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs an empty table of the same kind, as in
            ' Clone. Returning the typed class keeps the copy typed rather than a plain DataTable.
            Return New CashPoolFundDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name in the existing collection instead of creating new
            ' ones. A name that is absent leaves its field as Nothing, so these names must match
            ' the ones used in InitClass exactly.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnFundDesc = MyBase.Columns("FundDesc")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnGroupDesc = MyBase.Columns("GroupDesc")
            Me.columnS_Name = MyBase.Columns("S_Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the schema for a new table. The order of the Columns.Add calls fixes each
            ' column's position, which the ItemArray in AddCashPoolFundRow depends on.
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnFundDesc = New Global.System.Data.DataColumn("FundDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundDesc)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnPricingCurrency = New Global.System.Data.DataColumn("PricingCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricingCurrency)
            ' Price is the only Double column, and it is the only column here never given
            ' AllowDBNull = false. A row can therefore hold DBNull in Price while every other
            ' column requires a value.
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGroupDesc = New Global.System.Data.DataColumn("GroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupDesc)
            Me.columnS_Name = New Global.System.Data.DataColumn("S_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Name)
            ' The True argument makes this unique constraint the table's primary key on S_Name.
            ' This is the key that FindByS_Name and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnS_Name}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' A MaxLength on a string column makes a longer assigned value throw. For example,
            ' FundCurrency and PricingCurrency accept at most 3 characters, so a 4-character code
            ' is rejected when set.
            Me.columnqFundCode.MaxLength = 4000
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnFundDesc.AllowDBNull = false
            Me.columnFundDesc.MaxLength = 350
            Me.columnFundCurrency.AllowDBNull = false
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPricingCurrency.AllowDBNull = false
            Me.columnPricingCurrency.MaxLength = 3
            Me.columnGroupDesc.AllowDBNull = false
            Me.columnGroupDesc.MaxLength = 100
            Me.columnS_Name.AllowDBNull = false
            ' Marks S_Name as unique in line with Constraint1, which already makes it unique and
            ' non-null as the key.
            Me.columnS_Name.Unique = true
            Me.columnS_Name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCashPoolFundRow() As CashPoolFundRow
            ' Returns a detached row that has the table's schema but is not yet in Rows. It must
            ' be passed to AddCashPoolFundRow before Find or the row events can see it.
            Return CType(Me.NewRow,CashPoolFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this override, which is why every row the table creates is a
            ' CashPoolFundRow.
            Return New CashPoolFundRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row class this table produces.
            Return GetType(CashPoolFundRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calls the base first so untyped RowChanged handlers run before the typed event. The
            ' typed event carries the same row, cast, and the same DataRowAction, for example Add
            ' or Change.
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate so that no event arguments are allocated when
            ' nobody has subscribed.
            If (Not (Me.CashPoolFundRowChangedEvent) Is Nothing) Then
                RaiseEvent CashPoolFundRowChanged(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the notice sent before a change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.CashPoolFundRowChangingEvent) Is Nothing) Then
                RaiseEvent CashPoolFundRowChanging(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so handlers that read its
            ' current column values get DeletedRowInaccessibleException. Only original values can
            ' be read here.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CashPoolFundRowDeletedEvent) Is Nothing) Then
                RaiseEvent CashPoolFundRowDeleted(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the delete is applied, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CashPoolFundRowDeletingEvent) Is Nothing) Then
                RaiseEvent CashPoolFundRowDeleting(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCashPoolFundRow(ByVal row As CashPoolFundRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted. A later update
            ' therefore sees no pending delete for it, unlike a call to Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Supplies the XML schema type for this table during XML serialization, as named by
            ' the XmlSchemaProvider attribute. It also makes sure the DataSet's schema is present
            ' in xs without adding it a second time.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may come before the data. Lax processing validates those elements only
            ' where a schema for them is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element in the DiffGram namespace, which is where
            ' the table's rows and their change state are written. MaxOccurs is left at its
            ' default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed-value attributes record the DataSet namespace and the table type
            ' name, so a reader of the schema can match it back to this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CashPoolFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Builds the schema of a fresh DsProCshFo, which is compared with any schemas already
            ' in xs for the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Writes the DataSet schema to s1 once. Each candidate is then written to s2
                    ' and compared byte for byte, so the match depends on identical serialized
                    ' text rather than on object identity.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate, so bytes from a longer earlier schema
                        ' cannot remain at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads paired bytes from both streams and keeps going while they
                            ' match. The loop stops at the first mismatch or when s1 reaches its
                            ' end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' used and the DataSet schema is not added again.
                            If (s1.Position = s1.Length) Then
                                ' The early return still passes through the Finally block, so both
                                ' streams are closed.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both memory streams whether the loop finds a match, finds none, or
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or no candidate matched. The
            ' DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GenCashPoolFundComponentDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenCashPoolFundComponentRow)
        
        ''' <summary>
        ''' These column fields are what the *Column properties below return. They are set by the
        ''' InitClass call in the public constructor or by InitVars after deserialization, and until
        ''' then they are Nothing.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnqCurrency As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnGLBankBalance As Global.System.Data.DataColumn
        
        Private columnInflow As Global.System.Data.DataColumn
        
        Private columnOutflow As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The public constructor names the table and creates its columns. BeginInit and
            ' EndInit bracket InitClass so the table treats the column setup as one initialization
            ' step.
            MyBase.New
            Me.TableName = "sp_GenCashPoolFundComponent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's values. A setting left at the DataSet's value is not copied and so is not
            ' fixed on the new table.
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
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then points the private fields at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object itself, for use in expressions, sorting or column-level
        ''' settings. It returns Nothing if the fields have not been bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrency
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
        Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashPoolFundComponentRow
            Get
                Return CType(Me.Rows(index),sp_GenCashPoolFundComponentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the first table, these events are typed wrappers around the base row events for
        ''' this table's rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashPoolFundComponentRowChanging As sp_GenCashPoolFundComponentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashPoolFundComponentRowChanged As sp_GenCashPoolFundComponentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashPoolFundComponentRowDeleting As sp_GenCashPoolFundComponentRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
