' Nested inside dsCALSAVOAccounting, this holds the rest of spAutoWrapFeeSetOffDataTable, a table
' with one read-only MinRollDate date column, and the start of LorvoVexWrapFeeAccrualHstDataTable,
' a wider table of wrap fee accrual columns. For spAutoWrapFeeSetOffDataTable, InitClass creates
' the columns on a new table, and InitVars looks them up by name on a table that already has them.
' Row creation always passes through NewRowFromBuilder, so casting NewRow's result to the typed
' row is valid. The row change overrides let DataTable handle the change first and then raise the
' typed events, but only when a handler is attached. GetTypedTableSchema builds the XML schema
' type for the table, and it adds the dataset's schema to the caller's schema set only when no
' matching copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class spAutoWrapFeeSetOffDataTable
        Inherits TypedTableBase(Of spAutoWrapFeeSetOffRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted, so handlers receive a
        ''' row whose current values can no longer be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spAutoWrapFeeSetOffRowDeleted As spAutoWrapFeeSetOffRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewspAutoWrapFeeSetOffRow on this table; Rows.Add throws if the
        ''' row belongs to another table or is already in this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspAutoWrapFeeSetOffRow(ByVal MinRollDate As Date) As spAutoWrapFeeSetOffRow
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast to the typed
            ' row succeeds.
            Dim rowspAutoWrapFeeSetOffRow As spAutoWrapFeeSetOffRow = CType(Me.NewRow,spAutoWrapFeeSetOffRow)
            ' ItemArray values are matched to columns by position, so the single element lands in
            ' MinRollDate, the table's only column.
            Dim columnValuesArray() As Object = New Object() {MinRollDate}
            ' The value is set while the row is still detached, because MinRollDate is read-only
            ' and a read-only column rejects changes once the row has been added to a table.
            rowspAutoWrapFeeSetOffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspAutoWrapFeeSetOffRow)
            Return rowspAutoWrapFeeSetOffRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ' but it leaves this class's column fields unset, so InitVars rebinds them to the
            ' copied columns.
            Dim cln As spAutoWrapFeeSetOffDataTable = CType(MyBase.Clone,spAutoWrapFeeSetOffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy call this, so returning the typed table here keeps the cast
            ' in Clone valid.
            Return New spAutoWrapFeeSetOffDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks the column up by name on a table whose columns already exist. If no column has
            ' that name, the indexer returns Nothing, and MinRollDate access through this field
            ' then fails.
            Me.columnMinRollDate = MyBase.Columns("MinRollDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' This is a DateTime column with no default expression, mapped as an XML element when
            ' the table is written as XML.
            Me.columnMinRollDate = New DataColumn("MinRollDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinRollDate)
            ' Rows can receive a MinRollDate only before they join the table.
            ' AddspAutoWrapFeeSetOffRow(Date) relies on this by filling ItemArray first.
            Me.columnMinRollDate.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspAutoWrapFeeSetOffRow() As spAutoWrapFeeSetOffRow
            ' Returns a detached row with no value yet. The caller must fill it and then pass it
            ' to AddspAutoWrapFeeSetOffRow, or it never appears in Rows.
            Return CType(Me.NewRow,spAutoWrapFeeSetOffRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table builds passes through here, so each member of Rows is a
            ' spAutoWrapFeeSetOffRow.
            Return New spAutoWrapFeeSetOffRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable base which row class to use, for example when it builds row
            ' arrays for Select or GetChanges.
            Return GetType(spAutoWrapFeeSetOffRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so ordinary RowChanged handlers run before the typed
            ' spAutoWrapFeeSetOffRowChanged handlers.
            MyBase.OnRowChanged(e)
            ' The Event backing field is Nothing while no handler is attached, and in that case no
            ' typed event arguments are allocated.
            If (Not (Me.spAutoWrapFeeSetOffRowChangedEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowChanged(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied. An exception thrown by a handler propagates to
            ' the code that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.spAutoWrapFeeSetOffRowChangingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowChanging(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' When this runs, the row's state is Deleted, so reading its current column values
            ' throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletedEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleted(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before deletion, while the row's values can still be read, so handlers can
            ' inspect what is about to go.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spAutoWrapFeeSetOffRowDeletingEvent) Is Nothing) Then
                RaiseEvent spAutoWrapFeeSetOffRowDeleting(Me, New spAutoWrapFeeSetOffRowChangeEvent(CType(e.Row,spAutoWrapFeeSetOffRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespAutoWrapFeeSetOffRow(ByVal row As spAutoWrapFeeSetOffRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no deletion
            ' is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds an XML schema complex type describing this table for XML serialization. Each call
        ''' creates a new dsCALSAVOAccounting to read its namespace and schema, and it may add that
        ''' schema to xs as a side effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first particle allows any number of elements, including none, from the XML
            ' Schema namespace, validated laxly, so an inline schema can travel with the table
            ' data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second particle requires exactly one element from the DataSet diffgram
            ' namespace; MaxOccurs stays at its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes carry the dataset namespace and the table type name, which lets
            ' a reader identify which typed table the XML describes.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spAutoWrapFeeSetOffDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already has schemas under the dataset's target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused against every
                    ' candidate in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes from the previous
                        ' schema are not compared again.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass, stopping when s1 reaches
                            ' its end or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the method returns
                            ' early and does not add dsSchema to xs a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns early from inside the
                    ' loop or falls through to the Add below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or no candidate matched in the loop
            ' above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexWrapFeeAccrualHstDataTable
        Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualHstRow)
        
        ''' <summary>
        ''' Each column field stays Nothing until InitClass or InitVars assigns it, and the matching
        ''' Column properties return these fields unchanged.
        ''' </summary>
        Private columnEOMDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnDollarDay As DataColumn
        
        Private columnWrapFeeRate As DataColumn
        
        Private columnWrapFee As DataColumn
        
        Private columnWrapFeePayDate As DataColumn
        
        Private columnWrapFeeCalcDate As DataColumn
        
        Private columnWrapFeePostDate As DataColumn
        
        Private columnWDLDate As DataColumn
        
        Private columnWDLType As DataColumn
        
        Private columnPartialWDLAmt As DataColumn
        
        Private columnForceSellCheck As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnWrapFeeSetOffBal As DataColumn
        
        Private columnFullSetOff As DataColumn
        
        Private columnWrapKey As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnWrapFeeTaxRate As DataColumn
        
        Private columnWrapFeeTax As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, so it is the name the table carries
            ' into its dataset and into XML.
            Me.TableName = "LorvoVexWrapFeeAccrualHst"
            ' BeginInit and EndInit wrap InitClass, so the column setup is applied as one
            ' initialization batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but creates no columns and calls
        ''' neither InitClass nor InitVars. The argument's DataSet must not be Nothing, because the
        ''' comparisons below read its properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings equal to the dataset's are left alone, so the table inherits them from its
            ' dataset. For example, a table with CaseSensitive True in a dataset with False has
            ' True copied here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names instead of by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whether or not they match the
            ' dataset's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialization data, and InitVars
            ' then runs because this constructor assigns no column fields itself.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This returns Nothing if neither InitClass nor InitVars has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As DataColumn
            Get
                Return Me.columnEOMDate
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
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DollarDayColumn() As DataColumn
            Get
                Return Me.columnDollarDay
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeRateColumn() As DataColumn
            Get
                Return Me.columnWrapFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeColumn() As DataColumn
            Get
                Return Me.columnWrapFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
            Get
                Return Me.columnWrapFeePayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeCalcDateColumn() As DataColumn
            Get
                Return Me.columnWrapFeeCalcDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePostDateColumn() As DataColumn
            Get
                Return Me.columnWrapFeePostDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLDateColumn() As DataColumn
            Get
                Return Me.columnWDLDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WDLTypeColumn() As DataColumn
            Get
                Return Me.columnWDLType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartialWDLAmtColumn() As DataColumn
            Get
                Return Me.columnPartialWDLAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForceSellCheckColumn() As DataColumn
            Get
                Return Me.columnForceSellCheck
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeSetOffBalColumn() As DataColumn
            Get
                Return Me.columnWrapFeeSetOffBal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullSetOffColumn() As DataColumn
            Get
                Return Me.columnFullSetOff
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapKeyColumn() As DataColumn
            Get
                Return Me.columnWrapKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxRateColumn() As DataColumn
            Get
                Return Me.columnWrapFeeTaxRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeeTaxColumn() As DataColumn
            Get
                Return Me.columnWrapFeeTax
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) hides the property from design-time property grids.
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
        ''' The index goes straight to Rows, so an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException before the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the two below are typed counterparts of the DataTable row events, handing
        ''' handlers a LorvoVexWrapFeeAccrualHstRow instead of a plain DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanging As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowChanged As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualHstRowDeleting As LorvoVexWrapFeeAccrualHstRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
