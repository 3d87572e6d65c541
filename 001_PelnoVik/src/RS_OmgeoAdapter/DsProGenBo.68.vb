' Defines two typed tables nested in the DsProGenBo data set: a holding-match table and a
' manual-journal table. Columns are created once in InitClass, and their references are cached in
' fields that the typed column properties return. InitVars re-binds those fields by column name
' whenever a table is built some other way, as by Clone or deserialization. Rows are built through
' the typed NewRow and Add methods, and the row-change overrides turn base DataTable notifications
' into typed events. GetTypedTableSchema supplies the XML schema for serialization and adds the
' data set's schema to the caller's set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetPortHoldingMatchDataTable
        Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
        
        ''' <summary>
        ''' Returns the cached column field, which InitClass or InitVars assigns; before either runs
        ''' it is Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchStatusColumn() As DataColumn
            Get
                Return Me.columnMatchStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so it includes rows marked Deleted but not yet accepted;
        ''' Browsable(false) keeps it out of designer property grids.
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
        ''' Casts the untyped row to the typed row class, which works because NewRowFromBuilder
        ''' creates every row as spGetPortHoldingMatchRow; an index outside 0 to Count-1 throws from
        ''' the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
            Get
                Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
            End Get
        End Property
        
        
        
        
        
        ''' <summary>
        ''' Adds a row that the caller already built, normally with NewspGetPortHoldingMatchRow;
        ''' DataRowCollection.Add rejects a row that belongs to another table or is already in this
        ''' one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from fourteen positional values and adds it. The parameter order must match
        ''' the order in which InitClass adds the columns, because the values are copied by position
        ''' rather than by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGetPortHoldingMatchRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal AdjUFV As Decimal, ByVal CurUFV As Decimal, ByVal ExtUFV As Decimal, ByVal DiffCheck As Decimal, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal FundName As String, ByVal StockName As String, ByVal SecDesc As String, ByVal StockCurrency As String, ByVal qProductType As String, ByVal MatchStatus As String) As spGetPortHoldingMatchRow
            Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
            ' Position decides the column: index 0 fills qFundCode, index 2 fills AdjUFV, and
            ' index 13 fills MatchStatus; swapping two String arguments silently stores each in
            ' the other's column.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
            ' Values are set while the row is still detached, which is why the read-only columns
            ' can receive them; a string longer than its column's MaxLength, for example a
            ' 16-character qFundCode, throws here and the row is never added.
            rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetPortHoldingMatchRow)
            Return rowspGetPortHoldingMatchRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows, and it gets its instance from
        ''' CreateInstance. InitVars then points the typed column fields at the clone's own columns,
        ''' looked up by name, so the clone's column properties do not stay Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so their results are spGetPortHoldingMatchDataTable
        ''' rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spGetPortHoldingMatchDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name in the existing Columns collection, so it must run only after
        ''' the columns exist; a name that is not present leaves its field Nothing instead of
        ''' throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = Me.Columns("qFundCode")
            Me.columnqStockCode = Me.Columns("qStockCode")
            Me.columnAdjUFV = Me.Columns("AdjUFV")
            Me.columnCurUFV = Me.Columns("CurUFV")
            Me.columnExtUFV = Me.Columns("ExtUFV")
            Me.columnDiffCheck = Me.Columns("DiffCheck")
            Me.columnExtFundCode = Me.Columns("ExtFundCode")
            Me.columnExtStockCode = Me.Columns("ExtStockCode")
            Me.columnFundName = Me.Columns("FundName")
            Me.columnStockName = Me.Columns("StockName")
            Me.columnSecDesc = Me.Columns("SecDesc")
            Me.columnStockCurrency = Me.Columns("StockCurrency")
            Me.columnqProductType = Me.Columns("qProductType")
            Me.columnMatchStatus = Me.Columns("MatchStatus")
        End Sub
        
        ''' <summary>
        ''' Creates the fourteen columns in the order that the value-list Add overload relies on,
        ''' with four Decimal columns and the rest String, and then applies read-only flags and
        ''' length limits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqStockCode)
            Me.columnAdjUFV = New DataColumn("AdjUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAdjUFV)
            Me.columnCurUFV = New DataColumn("CurUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCurUFV)
            Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExtUFV)
            Me.columnDiffCheck = New DataColumn("DiffCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDiffCheck)
            Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExtStockCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFundName)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStockName)
            Me.columnSecDesc = New DataColumn("SecDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSecDesc)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnStockCurrency)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnqProductType)
            Me.columnMatchStatus = New DataColumn("MatchStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMatchStatus)
            ' Every column except FundName is read-only, so after a row is added only FundName can
            ' be edited; the MaxLength values cap strings, for example StockCurrency and
            ' qProductType accept at most 3 characters and MatchStatus at most 2.
            Me.columnqFundCode.ReadOnly = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.ReadOnly = true
            Me.columnqStockCode.MaxLength = 50
            Me.columnAdjUFV.ReadOnly = true
            Me.columnCurUFV.ReadOnly = true
            Me.columnExtUFV.ReadOnly = true
            Me.columnDiffCheck.ReadOnly = true
            Me.columnExtFundCode.ReadOnly = true
            Me.columnExtFundCode.MaxLength = 50
            Me.columnExtStockCode.ReadOnly = true
            Me.columnExtStockCode.MaxLength = 50
            ' FundName has a length limit (350) but no read-only flag, which makes it the single
            ' column that stays writable on attached rows.
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 50
            Me.columnSecDesc.ReadOnly = true
            Me.columnSecDesc.MaxLength = 70
            Me.columnStockCurrency.ReadOnly = true
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqProductType.ReadOnly = true
            Me.columnqProductType.MaxLength = 3
            Me.columnMatchStatus.ReadOnly = true
            Me.columnMatchStatus.MaxLength = 2
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that has the table's schema; it only joins the table once
        ''' it is passed to AddspGetPortHoldingMatchRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
            Return CType(Me.NewRow,spGetPortHoldingMatchRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this factory, and it is what makes every row in this table an instance of
        ''' the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGetPortHoldingMatchRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, and the base table uses that type when it
        ''' creates row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGetPortHoldingMatchRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' subscribers. The typed event is raised only when a handler is attached, with the row
        ''' cast to the typed class and the original action passed through.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same forwarding as OnRowChanged, but before the change is committed; an exception thrown
        ''' by a handler here propagates out of the edit that triggered it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the deletion notification after the row has been deleted, so the typed handler
        ''' receives a row whose RowState is Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the notification before the deletion takes effect, following the same order as
        ''' the other overrides: base handler first, then the typed event if a handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts that change at once, so no pending
        ''' deletion remains for a later adapter update; use the row's Delete method when the
        ''' deletion must still be sent on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table for XML serialization. The type holds
        ''' a sequence of lax wildcards and two fixed attributes that name the data set namespace
        ''' and this table type. As a side effect it ensures that the data set's full schema is in
        ''' the caller's schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set instance is created only to read its Namespace and its serializable
            ' schema; no data passes through it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value used here for an unbounded occurrence count, so the
            ' first wildcard allows zero or more elements from the XML Schema namespace.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must appear at least once, since MinOccurs is 1 and MaxOccurs
            ' keeps its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the schema set already holds schemas for the same target namespace, each is
            ' written out and compared with this data set's schema so that an identical copy is
            ' not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written into s1 once, and each candidate schema is
                    ' rewritten into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes from a longer
                        ' earlier schema cannot remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas whose written length equals s1's are compared byte by byte,
                        ' and both streams are rewound first because writing left them at their
                        ' ends.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass, and the loop stops at the
                            ' end of s1 or at the first pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end is treated as a match, so the type is returned without
                            ' adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early Return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found or the namespace was absent, so the data
            ' set schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexManualJournalTrnDataTable
        Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
        
        ''' <summary>
        ''' Column fields that the typed column properties below return; they are set when InitClass
        ''' builds the columns and re-bound by name through InitVars after deserialization.
        ''' </summary>
        Private columnGLKey As DataColumn
        
        Private columnJournalID As DataColumn
        
        Private columnGLCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnAccDate As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnAmount As DataColumn
        
        Private columnTrialBalanceRef As DataColumn
        
        Private columnUnitPricingFlag As DataColumn
        
        Private columnApprovalStatus As DataColumn
        
        Private columnAppDtTime As DataColumn
        
        Private columnAppOrRejBy As DataColumn
        
        Private columnAutoPostFlag As DataColumn
        
        Private columnBCC As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' Names the table and builds its columns. InitClass runs between BeginInit and EndInit so
        ''' the table treats the whole column setup as a single initialisation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexManualJournalTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the table name, settings and capacity from an untyped table, not its columns
        ''' or rows. The source table must belong to a DataSet, since every comparison reads
        ''' table.DataSet and a table without one throws here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet values; otherwise they are left to be inherited from whichever data
            ' set later holds this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized form, and InitVars
        ''' then points the typed column fields at those restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the accessors that follow, returns the cached column field; it reflects whatever
        ''' InitClass or InitVars last assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLKeyColumn() As DataColumn
            Get
                Return Me.columnGLKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JournalIDColumn() As DataColumn
            Get
                Return Me.columnJournalID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As DataColumn
            Get
                Return Me.columnGLCode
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
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitPricingFlagColumn() As DataColumn
            Get
                Return Me.columnUnitPricingFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalStatusColumn() As DataColumn
            Get
                Return Me.columnApprovalStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AppDtTimeColumn() As DataColumn
            Get
                Return Me.columnAppDtTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AppOrRejByColumn() As DataColumn
            Get
                Return Me.columnAppOrRejBy
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
