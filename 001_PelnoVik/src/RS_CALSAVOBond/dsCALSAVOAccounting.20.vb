' Defines two typed table classes nested in the dsCALSAVOAccounting DataSet, each extending
' TypedTableBase so that rows come back as their own row type rather than as plain DataRow. The
' first table holds one read-only DateTime column, MinRollDate. It wraps the base DataTable
' row-change hooks so that subscribers get typed event arguments. It also publishes an XML schema
' type that registers the DataSet schema in a schema set at most once. The second table caches one
' DataColumn field per column for the wrap fee accrual history, exposes each through a property,
' and offers typed row indexing and typed change events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spAutoWrapFeeSetOffDataTable
        Inherits Global.System.Data.TypedTableBase(Of spAutoWrapFeeSetOffRow)
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the base DataTable has raised its own RowDeleted event;
        ''' handlers receive the row cast to spAutoWrapFeeSetOffRow along with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowDeleted As spAutoWrapFeeSetOffRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that already exists; DataRowCollection.Add throws if the row already
        ''' belongs to this table or to another one, so pass rows made by NewspAutoWrapFeeSetOffRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call: NewRow goes through NewRowFromBuilder, so the cast
        ''' to the typed row succeeds, and the single value fills the only column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspAutoWrapFeeSetOffRow(ByVal MinRollDate As Date) As spAutoWrapFeeSetOffRow
            Dim rowspAutoWrapFeeSetOffRow As spAutoWrapFeeSetOffRow = CType(Me.NewRow,spAutoWrapFeeSetOffRow)
            ' The array positions follow the table's column order; here index 0 is MinRollDate, so
            ' a value such as a Date for the first of a month lands in that column.
            Dim columnValuesArray() As Object = New Object() {MinRollDate}
            rowspAutoWrapFeeSetOffRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with action Add, which pass through
            ' the overrides below and fire the typed events.
            Me.Rows.Add(rowspAutoWrapFeeSetOffRow)
            Return rowspAutoWrapFeeSetOffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance; InitVars
            ' then points columnMinRollDate at the clone's own column, looked up by name, so typed
            ' access on the copy doesn't reach the original table's column.
            Dim cln As spAutoWrapFeeSetOffDataTable = CType(MyBase.Clone,spAutoWrapFeeSetOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs an empty table of the same runtime type,
            ' as in Clone, so copies stay spAutoWrapFeeSetOffDataTable rather than becoming plain
            ' DataTable.
            Return New spAutoWrapFeeSetOffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name in the existing collection instead of creating it; if no
            ' column is named MinRollDate, the string indexer returns Nothing and the field is
            ' left Nothing.
            Me.columnMinRollDate = MyBase.Columns("MinRollDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column stores DateTime values, has no expression (the Nothing argument), and is
            ' written as an XML element when the table is serialized.
            Me.columnMinRollDate = New Global.System.Data.DataColumn("MinRollDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRollDate)
            ' Once a row is attached to the table, editing MinRollDate raises a ReadOnlyException,
            ' so the value is meant to be fixed when the row is added.
            Me.columnMinRollDate.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspAutoWrapFeeSetOffRow() As spAutoWrapFeeSetOffRow
            ' The returned row is detached; it becomes part of Rows only after
            ' AddspAutoWrapFeeSetOffRow or Rows.Add.
            Return CType(Me.NewRow,spAutoWrapFeeSetOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created by the base NewRow passes through here, which is why the casts to
            ' spAutoWrapFeeSetOffRow elsewhere in this class hold for rows this table made.
            Return New spAutoWrapFeeSetOffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds, so it can build correctly
            ' typed row arrays.
            Return GetType(spAutoWrapFeeSetOffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so the untyped RowChanged event runs before the typed
            ' one; the check on the event backing field skips building the typed argument when no
            ' handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.spAutoWrapFeeSetOffRowChangedEvent) Is Nothing) Then
                ' The cast relies on NewRowFromBuilder; a row of any other type here would throw
                ' InvalidCastException.
                RaiseEvent spAutoWrapFeeSetOffRowChanged(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed to the row; an exception thrown by a typed
            ' handler propagates out of the call that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.spAutoWrapFeeSetOffRowChangingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowChanging(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' When this runs, the row is in the Deleted state, so a handler that reads its current
            ' column values gets a DeletedRowInaccessibleException; only original values are still
            ' readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletedEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleted(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers here can still read current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleting(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no Deleted row
            ' remains for a later update pass to send to the data source; to keep the deletion
            ' pending, call Delete on the row instead.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is needed only for its Namespace and its serializable
            ' schema; no data is loaded into it.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, which is where an inline schema sits.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace, because MaxOccurs is left at its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the DataSet's namespace ties the published type to
            ' that one DataSet schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The tableTypeName attribute records which typed table this complex type describes.
            attribute2.FixedValue = "spAutoWrapFeeSetOffDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds a schema for the same target namespace does the byte
            ' comparison run; otherwise control skips straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate schema
                    ' from xs is serialized into s2 so the two can be compared as raw bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so bytes left from a
                        ' longer earlier schema don't change the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths can't match, so the byte loop is skipped
                        ' for them; both positions are rewound first because writing left them at
                        ' the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read one byte at a time and the loop stops at the
                            ' first unequal pair; for example, with two 4-byte streams that differ
                            ' in their first byte, s1.Position stops at 1, not 4.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without calling xs.Add, so the same schema isn't added to the set
                            ' twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched or the namespace was absent; after this call,
            ' later requests find the schema already in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
        
        ''' <summary>
        ''' Each field caches the DataColumn that the matching Column property returns, so callers
        ''' needn't look columns up by name on each access.
        ''' </summary>
        Private columnEOMDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnDollarDay As Global.System.Data.DataColumn
        
        Private columnWrapFeeRate As Global.System.Data.DataColumn
        
        Private columnWrapFee As Global.System.Data.DataColumn
        
        Private columnWrapFeePayDate As Global.System.Data.DataColumn
        
        Private columnWrapFeeCalcDate As Global.System.Data.DataColumn
        
        Private columnWrapFeePostDate As Global.System.Data.DataColumn
        
        Private columnWDLDate As Global.System.Data.DataColumn
        
        Private columnWDLType As Global.System.Data.DataColumn
        
        Private columnPartialWDLAmt As Global.System.Data.DataColumn
        
        Private columnForceSellCheck As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnWrapFeeSetOffBal As Global.System.Data.DataColumn
        
        Private columnFullSetOff As Global.System.Data.DataColumn
        
        Private columnWrapKey As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnWrapFeeTaxRate As Global.System.Data.DataColumn
        
        Private columnWrapFeeTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before the columns are built; BeginInit and EndInit bracket
            ' InitClass so the column setup is handled as one initialization step.
            MyBase.New
            Me.TableName = "LorvoVexWrapFeeAccrualHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table: no columns and no rows. It
        ''' reads table.DataSet, so the source table must belong to a DataSet or a
        ''' NullReferenceException follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values; otherwise the typed table keeps taking them from its own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two CultureInfo objects for the same culture, such
            ' as both named en-US, count as equal and Locale is not set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data;
            ' InitVars is called afterward so the cached column fields point at those restored
            ' columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As Global.System.Data.DataColumn
            Get
                ' Each Column property returns the cached field and does no lookup, so it shows
                ' whatever the most recent InitClass or InitVars call assigned.
                Return Me.columnEOMDate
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
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeePayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeCalcDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeCalcDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePostDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeePostDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWDLDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWDLType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartialWDLAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartialWDLAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForceSellCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceSellCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeSetOffBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeSetOffBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullSetOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullSetOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFeeTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in the Deleted state until changes are accepted, so
                ' Count can be greater than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualHstRow
            Get
                ' The index is zero-based over Rows, Deleted rows included; an index outside the
                ' range 0 to Count - 1 throws IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging; handlers get the row as LorvoVexWrapFeeAccrualHstRow
        ''' together with the pending DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanging As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, raised after a row's change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanged As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row's current values can still be
        ''' read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowDeleting As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
