' Defines a typed DataSet partial that publishes its XML schema to serializers, plus one typed
' table holding the rows of the cash projection result. GetTypedDataSetSchema hands serializers a
' wildcard complex type and registers the dataset's schema in the caller's schema set at most once
' per identical copy. The nested table builds its fifteen columns in InitClass and caches each one
' in a field. It then re-resolves those fields in InitVars whenever the columns come from
' somewhere else (deserialization or Clone). Row events from the base DataTable are re-raised as
' typed events that carry the typed row and the change action.
Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Builds the schema description for XmlSchemaProvider-style serialization. The returned
        ' type is a sequence holding a single xs:any wildcard, so the dataset's real element
        ' layout is supplied through the schema added to xs. The same type object is returned on
        ' every path; the only difference between paths is whether dsSchema gets added to the set.
        Dim ds As DsProCshFo = New DsProCshFo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' Restricts the wildcard to elements from the dataset's own namespace, so only content
        ' described by dsSchema matches it.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison only happens when the set already holds at least one schema for this target
        ' namespace. Otherwise control skips straight to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is serialized once into s1. Each candidate already in the set
                ' is then serialized into s2 and compared byte by byte against that one buffer.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write lets one stream be reused for every
                    ' candidate, so bytes from a longer earlier candidate cannot linger past the
                    ' new content.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal lengths are a cheap first filter: a 1200-byte candidate against a
                    ' 1180-byte s1 is skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams in step and stops at the first pair of unequal
                        ' bytes or when s1 runs out. The empty body is intentional, since the
                        ' whole test lives in the loop condition.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 was read to its end, the candidate is treated as the same
                        ' schema, and the method returns without adding a second copy to the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return as well as on an exception from Write or the
                ' enumerator, so both memory streams are closed on every exit from the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate matched. XmlSchemaSet.Add can
        ' still throw if the new schema conflicts with one already in the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GenCashProjectionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionRow)
        
        ''' <summary>
        ''' The key column. It is auto-incremented, read-only and unique, and InitClass also
        ''' registers it as the primary key used by FindByqCshID.
        ''' </summary>
        Private columnqCshID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Like every column field here, this is assigned either by InitClass (new table) or by
        ''' InitVars (columns restored or cloned). It is Nothing until one of them runs.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnSetDate As Global.System.Data.DataColumn
        
        Private columnClearDate As Global.System.Data.DataColumn
        
        Private columnAmountFC As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnNAVFlag As Global.System.Data.DataColumn
        
        Private columnqTranID As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnSettlementLegFlag As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnAmountSC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first, then the name is set before the columns are created
            ' so that the table is already called sp_GenCashProjection when InitClass adds its
            ' columns and constraint.
            MyBase.New
            Me.TableName = "sp_GenCashProjection"
            ' BeginInit/EndInit bracket the column and constraint setup so the table treats it as
            ' one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table but no columns or rows, and it
            ' runs neither InitClass nor InitVars, so the column fields start as Nothing. The
            ' source table must belong to a DataSet, because its DataSet properties are read
            ' unconditionally.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Otherwise this table keeps inheriting the value from whatever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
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
            ' The base constructor rebuilds the columns from the serialized data. InitVars then
            ' points the typed fields at those restored columns, which is needed because InitClass
            ' does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column object, the same instance found in Columns under this
                ' name. It is Nothing if neither InitClass nor InitVars has run.
                Return Me.columnqCshID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementLegFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementLegFlag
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
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count, with Browsable(false) keeping it out of designer
                ' property lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionRow
            Get
                ' Index is zero-based and passed straight to Rows, so an out-of-range index throws
                ' there. The cast succeeds because NewRowFromBuilder makes every row in this table
                ' an sp_GenCashProjectionRow.
                Return CType(Me.Rows(index),sp_GenCashProjectionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides further down, and each one
        ''' fires after the matching base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionRowChanging As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionRowChanged As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionRowDeleting As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GenCashProjectionRowDeleted As sp_GenCashProjectionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GenCashProjectionRow(ByVal row As sp_GenCashProjectionRow)
            ' The row should come from this table's NewRow or Newsp_GenCashProjectionRow. Rows.Add
            ' applies the column rules and the key constraint and throws if any is broken.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GenCashProjectionRow(ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal ClearDate As Date, ByVal AmountFC As Double, ByVal Type As String, ByVal NAVFlag As Short, ByVal qTranID As String, ByVal StockCycle As Integer, ByVal qTrnCode As String, ByVal SettlementLegFlag As Integer, ByVal qCPCode As String, ByVal FundName As String, ByVal AmountSC As Double) As sp_GenCashProjectionRow
            ' NewRow has already filled qCshID from the auto-increment sequence. Passing Nothing
            ' in the first array slot leaves that value in place, so the first row added this way
            ' gets -1, the next -2, and so on.
            Dim rowsp_GenCashProjectionRow As sp_GenCashProjectionRow = CType(Me.NewRow,sp_GenCashProjectionRow)
            ' The array order must match the column order created in InitClass. A value in the
            ' wrong slot is converted to, or rejected by, the column at that position.
            Dim columnValuesArray() As Object = New Object() {Nothing, qFundCode, StockCurrency, SetDate, ClearDate, AmountFC, Type, NAVFlag, qTranID, StockCycle, qTrnCode, SettlementLegFlag, qCPCode, FundName, AmountSC}
            rowsp_GenCashProjectionRow.ItemArray = columnValuesArray
            ' Adding runs the constraints. For example, a 16-character qFundCode or a Nothing
            ' FundName makes this call throw, and then the row is not added.
            Me.Rows.Add(rowsp_GenCashProjectionRow)
            Return rowsp_GenCashProjectionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCshID(ByVal qCshID As Decimal) As sp_GenCashProjectionRow
            ' Looks up the row by the primary key set in InitClass. It returns Nothing when no row
            ' has that qCshID, for example when searching for 5 while only -1 and -2 exist.
            Return CType(Me.Rows.Find(New Object() {qCshID}),sp_GenCashProjectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why the cast
            ' succeeds. It copies the column structure, and InitVars then rebinds the typed fields
            ' of the copy to its own columns instead of leaving them at Nothing.
            Dim cln As sp_GenCashProjectionDataTable = CType(MyBase.Clone,sp_GenCashProjectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone create a table of this typed class rather than a
            ' plain DataTable.
            Return New sp_GenCashProjectionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the columns up by name. A name that is absent from Columns leaves its field as
            ' Nothing rather than throwing.
            Me.columnqCshID = MyBase.Columns("qCshID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnSetDate = MyBase.Columns("SetDate")
            Me.columnClearDate = MyBase.Columns("ClearDate")
            Me.columnAmountFC = MyBase.Columns("AmountFC")
            Me.columnType = MyBase.Columns("Type")
            Me.columnNAVFlag = MyBase.Columns("NAVFlag")
            Me.columnqTranID = MyBase.Columns("qTranID")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnSettlementLegFlag = MyBase.Columns("SettlementLegFlag")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnAmountSC = MyBase.Columns("AmountSC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes each column's ordinal, and Addsp_GenCashProjectionRow relies
            ' on that order for its value array.
            Me.columnqCshID = New Global.System.Data.DataColumn("qCshID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSetDate = New Global.System.Data.DataColumn("SetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetDate)
            Me.columnClearDate = New Global.System.Data.DataColumn("ClearDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearDate)
            Me.columnAmountFC = New Global.System.Data.DataColumn("AmountFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountFC)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnNAVFlag = New Global.System.Data.DataColumn("NAVFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVFlag)
            Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranID)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnSettlementLegFlag = New Global.System.Data.DataColumn("SettlementLegFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementLegFlag)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnAmountSC = New Global.System.Data.DataColumn("AmountSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountSC)
            ' The final true argument makes this constraint the table's primary key, which is what
            ' Rows.Find in FindByqCshID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCshID}, true))
            ' Seed -1 with step -1 hands out -1, -2, -3 and so on, so every key assigned inside
            ' this table is below zero.
            Me.columnqCshID.AutoIncrement = true
            Me.columnqCshID.AutoIncrementSeed = -1
            Me.columnqCshID.AutoIncrementStep = -1
            Me.columnqCshID.AllowDBNull = false
            ' ReadOnly stops code from assigning qCshID once a row is in the table. Values come
            ' only from the auto-increment sequence or from loading data.
            Me.columnqCshID.ReadOnly = true
            Me.columnqCshID.Unique = true
            ' Every column rejects DBNull. Rows that leave any of these columns empty fail when
            ' they are added or when their edit ends.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength is checked when a value is assigned: a string longer than 15 characters
            ' throws instead of being truncated. The other string columns work the same way with
            ' their own limits.
            Me.columnqFundCode.MaxLength = 15
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnSetDate.AllowDBNull = false
            Me.columnClearDate.AllowDBNull = false
            Me.columnAmountFC.AllowDBNull = false
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 30
            Me.columnNAVFlag.AllowDBNull = false
            Me.columnqTranID.AllowDBNull = false
            Me.columnqTranID.MaxLength = 19
            Me.columnStockCycle.AllowDBNull = false
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnSettlementLegFlag.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnAmountSC.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GenCashProjectionRow() As sp_GenCashProjectionRow
            ' The new row is detached and already holds its auto-increment key. It joins the table
            ' only after it is passed to Addsp_GenCashProjectionRow.
            Return CType(Me.NewRow,sp_GenCashProjectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every row it creates, which is how NewRow and Load end up
            ' producing the typed row class.
            Return New sp_GenCashProjectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table so that row arrays it builds
            ' internally use that type.
            Return GetType(sp_GenCashProjectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event. The check on the event's backing
            ' field skips creating the wrapper object when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GenCashProjectionRowChangedEvent) Is Nothing) Then
                ' The cast to the typed row holds because every row in this table comes from
                ' NewRowFromBuilder.
                RaiseEvent sp_GenCashProjectionRowChanged(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a change is committed, after the base RowChanging handlers. The typed
            ' event carries the same row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GenCashProjectionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionRowChanging(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked deleted, with the typed event following the base one.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GenCashProjectionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionRowDeleted(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, after the base handlers. The row is still in its pre-delete
            ' state when handlers see it.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GenCashProjectionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GenCashProjectionRowDeleting(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GenCashProjectionRow(ByVal row As sp_GenCashProjectionRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so the removal leaves no deleted row behind for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
