' Holds part of a typed DataSet: a table of fund and stock holdings, and the start of a journal
' transaction table. The holdings table pairs internal codes and four decimal values with external
' codes, names, a product type and a match status. Each table creates its columns once in
' InitClass and keeps them in fields. InitVars finds those fields again by column name after
' cloning or deserialization, so the typed column properties and row accessors work on copies too.
' Rows come from NewRow, which calls NewRowFromBuilder to build the typed row class, and base row
' events are raised again as typed events only when a handler is attached. GetTypedTableSchema
' gives the XML schema used for serialization, adding the DataSet schema to the caller's set
' unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetPortHoldingMatchDataTable
        Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
        
        ''' <summary>
        ''' Returns the column object held in a field, so callers can read row values by column
        ''' without a name lookup; InitClass sets the field and InitVars sets it again.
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
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still
        ''' counted; Browsable(false) keeps the property out of design-time property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
            Get
                ' The cast always succeeds for rows created by this table, because
                ' NewRowFromBuilder builds them as spGetPortHoldingMatchRow; an index outside 0 to
                ' Count - 1 makes the Rows collection throw.
                Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
            End Get
        End Property
        
        
        
        
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            ' Rows.Add throws if the row already belongs to this or another table, so a row from
            ' NewspGetPortHoldingMatchRow can be added once only.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspGetPortHoldingMatchRow( _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal AdjUFV As Decimal,  _
                    ByVal CurUFV As Decimal,  _
                    ByVal ExtUFV As Decimal,  _
                    ByVal DiffCheck As Decimal,  _
                    ByVal ExtFundCode As String,  _
                    ByVal ExtStockCode As String,  _
                    ByVal FundName As String,  _
                    ByVal StockName As String,  _
                    ByVal SecDesc As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qProductType As String,  _
                    ByVal MatchStatus As String) As spGetPortHoldingMatchRow
            ' NewRow goes through NewRowFromBuilder, so the new detached row is already of the
            ' typed row class and the cast holds.
            Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
            ' Array positions must match the column order set up in InitClass: qFundCode goes to
            ' column 0, AdjUFV to 2, DiffCheck to 5, MatchStatus to 13. Swapping two arguments of
            ' the same type silently stores each value in the other column.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
            ' Each value is converted to its column type and checked against MaxLength here. For
            ' example, StockCurrency "ABCD" is 4 characters against a limit of 3, so this line
            ' throws and the row is never added.
            rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetPortHoldingMatchRow)
            Return rowspGetPortHoldingMatchRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but the
            ' copy's typed column fields are not yet set.
            Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
            ' Points the clone's column fields at the clone's own columns, so its typed properties
            ' don't return this table's column objects.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs an empty table of the same kind, so clones
            ' and copies stay typed.
            Return New spGetPortHoldingMatchDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name. If a name is absent from Columns, the field
            ' becomes Nothing and the matching typed property returns Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnAdjUFV = MyBase.Columns("AdjUFV")
            Me.columnCurUFV = MyBase.Columns("CurUFV")
            Me.columnExtUFV = MyBase.Columns("ExtUFV")
            Me.columnDiffCheck = MyBase.Columns("DiffCheck")
            Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
            Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnSecDesc = MyBase.Columns("SecDesc")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnMatchStatus = MyBase.Columns("MatchStatus")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinal positions and the order
            ' AddspGetPortHoldingMatchRow uses when it builds its value array. Every column has no
            ' expression and maps to an XML element.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnAdjUFV = New DataColumn("AdjUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjUFV)
            Me.columnCurUFV = New DataColumn("CurUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurUFV)
            Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            Me.columnDiffCheck = New DataColumn("DiffCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffCheck)
            Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnSecDesc = New DataColumn("SecDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecDesc)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnMatchStatus = New DataColumn("MatchStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchStatus)
            ' FundName is the only one of the fourteen columns left writable, so changing any
            ' other value on a row already in the table is rejected. MaxLength is set only on the
            ' string columns; the four Decimal columns have no length limit.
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
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
            Me.columnSecDesc.ReadOnly = true
            Me.columnSecDesc.MaxLength = 500
            Me.columnStockCurrency.ReadOnly = true
            ' Allows currency codes of at most 3 characters.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqProductType.ReadOnly = true
            Me.columnqProductType.MaxLength = 3
            Me.columnMatchStatus.ReadOnly = true
            ' Allows a status of at most 2 characters.
            Me.columnMatchStatus.MaxLength = 2
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
            ' Returns a detached row with this table's schema; it becomes part of the table only
            ' when passed to AddspGetPortHoldingMatchRow.
            Return CType(Me.NewRow,spGetPortHoldingMatchRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, and is what makes every row of this table an
            ' spGetPortHoldingMatchRow.
            Return New spGetPortHoldingMatchRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds row arrays, such as those
            ' returned by Select.
            Return GetType(spGetPortHoldingMatchRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handlers run first. The Nothing test on the event's backing field skips
            ' building the typed event arguments when no typed handler is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a typed handler
            ' propagates out of the call that started the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The row passed on is already in the Deleted state, so reading its current values
            ' inside a handler throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
            ' Takes the row out of the collection at once, without marking it Deleted, so no
            ' deletion is left for a later update to send to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type for this one table. It holds a sequence of two wildcards, any
            ' schema elements followed by at least one diffgram element, plus fixed attributes
            ' naming the DataSet namespace and this table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is made only to read its Namespace and serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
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
            attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The caller's schema set is only changed by adding this schema; the checks below
            ' decide whether that is needed.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If schemas for this target namespace already exist, each one is written out and
            ' compared byte by byte with this DataSet's schema to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate is written, so bytes from the previous
                        ' schema don't remain in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths can't be equal, so the byte scan is done
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until a byte differs or s1 ends. With two
                            ' 500-byte schemas that match, Position reaches 500 and the method
                            ' returns. If the 37th byte differs, the loop stops at Position 37 and
                            ' the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are closed on every
                    ' path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matches byte for byte, so
            ' a different schema with the same target namespace is added beside the others.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexManualJournalTrnDataTable
        Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
        
        ''' <summary>
        ''' Sets the table name first, then wraps column creation in BeginInit and EndInit so the
        ''' columns are set up as one initialization before the table is used.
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
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's. The table must belong to a DataSet, since table.DataSet is read without a
        ''' Nothing check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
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
        
        ''' <summary>
        ''' The base constructor restores schema and data from the serialized form; InitVars then
        ''' points the column fields at the restored columns, because InitClass is not run on this
        ''' path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the holdings accessors, each column property here returns its held column object,
        ''' and it is Nothing until InitClass or InitVars has set the field.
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
        
        ''' <summary>
        ''' Gives direct access to the accounting date column for filters and sorting without a name
        ''' lookup.
        ''' </summary>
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
        
        ''' <summary>
        ''' The last accessor in this table reads its field the same way, so it depends on the same
        ''' initialization order.
        ''' </summary>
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
