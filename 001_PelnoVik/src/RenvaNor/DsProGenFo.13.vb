' Defines part of the typed DataSet DsProGenFo: the XML schema hook for
' ModelPortfolioFundListDataTable and the full ModelPortfolioFundDetailsDataTable with its eight
' typed columns. A details table gets its columns in one of two ways: the parameterless
' constructor creates them in InitClass, while deserialization and Clone reuse columns that
' already exist and rebind the cached fields in InitVars. Rows come from NewRow, which
' NewRowFromBuilder makes produce ModelPortfolioFundDetailsRow objects, and the base row
' notifications are raised again as typed events. Each GetTypedTableSchema describes its table to
' XML serialization and adds the DsProGenFo schema to the caller's set unless a byte comparison
' finds a matching copy already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class ModelPortfolioFundListDataTable
        Inherits TypedTableBase(Of ModelPortfolioFundListRow)
        
        ''' <summary>
        ''' Called by XML serialization through the XmlSchemaProvider mechanism to describe
        ''' ModelPortfolioFundListDataTable. It returns a complex type that holds any number of
        ''' schema elements followed by one diffgram element, plus two fixed attributes naming the
        ''' DataSet namespace and the table type. As a side effect it makes sure the DsProGenFo
        ''' schema is in xs. If a schema with the same target namespace is present, each one is
        ''' serialized and compared byte by byte with the DataSet's own schema, and the method
        ''' returns early on a match so that xs does not get the same schema twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; it holds no data.
            Dim ds As DsProGenFo = New DsProGenFo()
            ' Allows zero or more elements from the XML Schema namespace, which is where an inline
            ' schema written ahead of the data would appear.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Exactly one diffgram element is required (MinOccurs 1, MaxOccurs left at its default
            ' of 1), so the table's content is expected as a diffgram.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes let a reader check which DataSet namespace and which typed table
            ' class the XML belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ModelPortfolioFundListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DsProGenFo schema, which holds the definitions of every table, is what gets
            ' registered in xs, not just this table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace there is nothing to compare, so
            ' control drops straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once. Each candidate is written into s2, which
                    ' is cleared first so that bytes from an earlier candidate cannot remain.
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace in an XmlSchemaSet, so every
                    ' one of them is tried.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte loop runs only
                        ' when the lengths agree. For example, 812 and 790 bytes skip straight to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because all the work is in the condition:
                            ' ReadByte moves both streams forward one byte per pass, and the loop
                            ' stops at the end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the bytes matched. For example, with
                            ' two 100-byte streams that first differ at the 37th byte, s1.Position
                            ' stops at 37, not 100, and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when there is no schema for the namespace or when no candidate
            ' matched, so xs may end up with two schemas under the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ModelPortfolioFundDetailsDataTable
        Inherits TypedTableBase(Of ModelPortfolioFundDetailsRow)
        
        ''' <summary>
        ''' Cached references to the eight columns. InitClass sets them when it creates the columns,
        ''' and InitVars sets them by name lookup when the columns already exist. Every typed column
        ''' property reads them, so they must be rebound whenever the table's column collection is
        ''' replaced.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnHolding As DataColumn
        
        Private columnPrice As DataColumn
        
        Private columnModelPct As DataColumn
        
        Private columnNAV As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnNavPct As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The order matters: the table name is set first, and the columns are then added
            ' between BeginInit and EndInit.
            MyBase.New
            Me.TableName = "ModelPortfolioFundDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Builds a table that carries only the settings of an existing one and copies no
            ' columns or rows. Table must belong to a DataSet, because its CaseSensitive, Locale
            ' and Namespace are read through table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value, so a value this table merely inherited is not fixed onto it as
            ' its own.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as strings rather than as objects.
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
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' has to find them by name. InitClass is not called here, which keeps the columns from
            ' being added a second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' Column accessors return the cached fields directly, so they return Nothing if
                ' InitVars could not find a column by that name.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoldingColumn() As DataColumn
            Get
                Return Me.columnHolding
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModelPctColumn() As DataColumn
            Get
                Return Me.columnModelPct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                Return Me.columnNAV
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
        Public ReadOnly Property NavPctColumn() As DataColumn
            Get
                Return Me.columnNavPct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count includes rows marked as deleted, because Rows still holds them until
                ' changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ModelPortfolioFundDetailsRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                ' ModelPortfolioFundDetailsRow.
                Return CType(Me.Rows(index),ModelPortfolioFundDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only by the OnRow overrides below, after the base class
        ''' has handled the matching notification.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelPortfolioFundDetailsRowChanging As ModelPortfolioFundDetailsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelPortfolioFundDetailsRowChanged As ModelPortfolioFundDetailsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelPortfolioFundDetailsRowDeleting As ModelPortfolioFundDetailsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelPortfolioFundDetailsRowDeleted As ModelPortfolioFundDetailsRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddModelPortfolioFundDetailsRow(ByVal row As ModelPortfolioFundDetailsRow)
            ' The row should come from NewModelPortfolioFundDetailsRow on this same table, because
            ' DataRowCollection.Add throws for a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddModelPortfolioFundDetailsRow(ByVal qStockCode As String, ByVal StockName As String, ByVal Holding As Decimal, ByVal Price As Double, ByVal ModelPct As Double, ByVal NAV As Decimal, ByVal MarketValueFC As Double, ByVal NavPct As Double) As ModelPortfolioFundDetailsRow
            ' The values are assigned by position, so the argument order must match the column
            ' order set in InitClass: qStockCode, StockName, Holding, Price, ModelPct, NAV,
            ' MarketValueFC, NavPct. For example, ("ABC","Alpha",100D,2.5,0.1,250D,250.0,0.2) puts
            ' 2.5 into Price and 250D into NAV.
            Dim rowModelPortfolioFundDetailsRow As ModelPortfolioFundDetailsRow = CType(Me.NewRow,ModelPortfolioFundDetailsRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, StockName, Holding, Price, ModelPct, NAV, MarketValueFC, NavPct}
            rowModelPortfolioFundDetailsRow.ItemArray = columnValuesArray
            ' Adding the row triggers the RowChanging and RowChanged notifications, which this
            ' table raises again as typed events.
            Me.Rows.Add(rowModelPortfolioFundDetailsRow)
            Return rowModelPortfolioFundDetailsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then points the cached fields at the clone's own columns, so they do not
            ' refer to this table's columns.
            Dim cln As ModelPortfolioFundDetailsDataTable = CType(MyBase.Clone,ModelPortfolioFundDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' DataTable uses CreateInstance when it needs a new table of the same type, so clones
            ' stay ModelPortfolioFundDetailsDataTable objects.
            Return New ModelPortfolioFundDetailsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by name returns Nothing for a missing column, so renaming a column in
            ' InitClass without changing it here leaves a field set to Nothing.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnHolding = MyBase.Columns("Holding")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnModelPct = MyBase.Columns("ModelPct")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnNavPct = MyBase.Columns("NavPct")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row's XML
            ' element.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnHolding = New DataColumn("Holding", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolding)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnModelPct = New DataColumn("ModelPct", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelPct)
            Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnNavPct = New DataColumn("NavPct", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavPct)
            ' Every column except StockName and NAV is marked ReadOnly. The string limits are 50
            ' characters for qStockCode and 200 for StockName, and longer values are rejected when
            ' assigned.
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 200
            Me.columnHolding.ReadOnly = true
            Me.columnPrice.ReadOnly = true
            Me.columnModelPct.ReadOnly = true
            Me.columnMarketValueFC.ReadOnly = true
            Me.columnNavPct.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewModelPortfolioFundDetailsRow() As ModelPortfolioFundDetailsRow
            ' The row is detached until it is passed to AddModelPortfolioFundDetailsRow or
            ' Rows.Add.
            Return CType(Me.NewRow,ModelPortfolioFundDetailsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow and the loading paths create rows through this override, which is what makes
            ' all rows of the table typed.
            Return New ModelPortfolioFundDetailsRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it creates arrays of rows, such as the result of
            ' Select.
            Return GetType(ModelPortfolioFundDetailsRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' A typed event is built and raised only when at least one handler is attached, so
            ' unobserved changes create no extra event objects.
            If (Not (Me.ModelPortfolioFundDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundDetailsRowChanged(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ModelPortfolioFundDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundDetailsRowChanging(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModelPortfolioFundDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundDetailsRowDeleted(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The Deleting notification is raised before the row state changes, so handlers can
            ' still read its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModelPortfolioFundDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModelPortfolioFundDetailsRowDeleting(Me, New ModelPortfolioFundDetailsRowChangeEvent(CType(e.Row,ModelPortfolioFundDetailsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveModelPortfolioFundDetailsRow(ByVal row As ModelPortfolioFundDetailsRow)
            ' Rows.Remove takes the row out of the table completely rather than marking it
            ' deleted, so the removal is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Does the same job as the list table's method of the same name, but its fixed
        ''' tableTypeName names ModelPortfolioFundDetailsDataTable. It likewise adds the DsProGenFo
        ''' schema to xs unless a byte comparison finds an equal schema under the same target
        ''' namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ModelPortfolioFundDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If there is no schema under this namespace, nothing is compared and the schema is
            ' added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written, while s1 keeps the
                        ' DataSet schema written once before the loop.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The comparison happens entirely in the loop condition, with one byte
                            ' read from each stream per pass.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position at the end of s1 counts as a match, so the method returns
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early, finishes normally
                    ' or throws while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema is added when nothing under the namespace matched, so a different schema
            ' with the same target namespace can sit alongside it in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
