' Defines part of a typed DataSet: the XML schema hook for the EOD transaction table, and the
' holding-position table with its columns, constructors, accessors and row-adding methods.
' GetTypedTableSchema is named by the schema-provider attribute, so XML serialization calls it to
' describe a table type and to register the enclosing DataSet's schema. In the holding-position
' table, each column field is bound by InitVars. The serialization constructor and Clone call
' InitVars after the base class has produced the columns, so every typed accessor points at
' columns the instance really holds. Rows are created through NewRow and cast to the typed row
' class on the way out.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
        
        ''' <summary>
        ''' Describes the table to XML serialization as a complex type of two element wildcards plus
        ''' two fixed attributes. It also makes sure the DataSet's own schema is in xs. The type is
        ''' returned on both paths; the only difference is whether dsSchema gets added. When xs
        ''' already holds schemas under the same target namespace, each one is compared byte for
        ''' byte with the DataSet schema, and the add is skipped on a match so the set does not get
        ''' a second copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance is built only to read its Namespace for the fixed
            ' attribute and its serializable schema; no rows or tables from it are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First wildcard: zero up to an unbounded number (Decimal.MaxValue stands for
            ' unbounded here) of elements from the XML Schema namespace, validated laxly, so an
            ' inline schema may precede the data.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: the diffgram element. MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1, so exactly one is expected.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values cannot vary in an instance, so the namespace and the table
            ' type name travel with the type and identify which typed table it stands for.
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GenerateEODTransactionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' With no schema under this target namespace there is nothing to compare, and control
            ' drops straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The candidate is serialized once into s1. Each existing schema is then
                    ' written into s2, which is emptied by SetLength(0) first so bytes from the
                    ' previous candidate do not linger.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be byte-identical, so the byte loop
                        ' runs only when both lengths agree; otherwise the next schema is tried.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per test. The loop ends when
                            ' s1 is exhausted or when a pair of bytes differs; the empty body is
                            ' intended, since all the work is in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 read to its end counts as a match: the type is returned at once
                            ' and dsSchema is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no schema under it matched, so the DataSet
            ' schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
        
        ''' <summary>
        ''' The column fields are cached references filled by InitVars, which looks each column up
        ''' by name. They stay Nothing until InitVars runs on this instance.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnUnGnL As DataColumn
        
        Private columnUnGnLPerc As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnWAV As DataColumn
        
        Private columnUnGnLSC As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnDenomPrice As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass so the columns are created under the final table
            ' name. BeginInit and EndInit bracket the setup so it is applied as one
            ' initialization.
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODHoldingPosition"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table; no columns or rows are
            ' taken over. table must belong to a DataSet, because table.DataSet is dereferenced
            ' unconditionally and a standalone table would raise a NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ' source DataSet's value. When they are equal, this table is left to take them from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since a DataSet has no
            ' default for them to defer to.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialized info; InitVars
            ' must follow, or every column accessor would return Nothing on the deserialized
            ' table.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field InitVars bound. It is not a fresh lookup, so it
        ''' goes stale if a column is removed or replaced after binding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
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
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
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
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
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
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnGnLColumn() As DataColumn
            Get
                Return Me.columnUnGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnGnLPercColumn() As DataColumn
            Get
                Return Me.columnUnGnLPerc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WAVColumn() As DataColumn
            Get
                Return Me.columnWAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnGnLSCColumn() As DataColumn
            Get
                Return Me.columnUnGnLSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DenomPriceColumn() As DataColumn
            Get
                Return Me.columnDenomPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Counts everything in Rows, which includes rows marked Deleted until changes are
        ''' accepted. Browsable(false) keeps it out of designer property lists.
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
        ''' Indexes Rows by position and casts to the typed row. An index outside 0 to Count - 1
        ''' raises the collection's out-of-range exception before the cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODHoldingPositionRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GenerateEODHoldingPositionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base table's changing, changed, deleting and deleted
        ''' notifications. Handlers use the typed handler delegate, so they can work with the typed
        ''' row class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODHoldingPositionRowChanging As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODHoldingPositionRowChanged As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODHoldingPositionRowDeleting As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODHoldingPositionRowDeleted As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that must be built by this table's NewRow, which is typed as
        ''' SELDALIX_GenerateEODHoldingPositionRow. Rows.Add throws if the row already belongs to a
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it so the caller can keep working
        ''' with it. The arguments map to columns strictly by position, not by name. For example,
        ''' swapping qFundCode and qStockCode in a call would store each code in the other's column
        ''' without any error, because both are String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GenerateEODHoldingPositionRow( _
                    ByVal HistoryDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal StockName As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal PriceCurr As Double,  _
                    ByVal StockCurrency As String,  _
                    ByVal FundCurrency As String,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal UnGnL As Decimal,  _
                    ByVal UnGnLPerc As Decimal,  _
                    ByVal ExchgRate As Double,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal WAV As Decimal,  _
                    ByVal UnGnLSC As Double,  _
                    ByVal branch As String,  _
                    ByVal ParcelID As String,  _
                    ByVal DenomPrice As Double) As SELDALIX_GenerateEODHoldingPositionRow
            ' NewRow is used rather than constructing a row directly, so the row gets this table's
            ' schema; the cast relies on NewRow yielding the typed row class.
            Dim rowSELDALIX_GenerateEODHoldingPositionRow As SELDALIX_GenerateEODHoldingPositionRow = CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
            ' There are 22 values, one per column field, in the same order InitVars binds them:
            ' index 0 is HistoryDate and index 21 is DenomPrice. With Option Strict Off, each
            ' argument is boxed as it stands and converted to the column's type only on
            ' assignment.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, qProductType, StockName, PurchaseDate, UnitFaceValue, PriceCurr, StockCurrency, FundCurrency, MarketValueFC, CostFC, UnGnL, UnGnLPerc, ExchgRate, MarketValueSC, CostSC, WAV, UnGnLSC, branch, ParcelID, DenomPrice}
            ' ItemArray sets every column at once. An array longer than the column count, or a
            ' value that cannot convert to its column's type, throws here, before the row has been
            ' added. Filling the row before Rows.Add means it enters the table already complete.
            rowSELDALIX_GenerateEODHoldingPositionRow.ItemArray = columnValuesArray
            ' Adding can still fail on table constraints such as a unique key. In that case the
            ' exception propagates and nothing is returned.
            Me.Rows.Add(rowSELDALIX_GenerateEODHoldingPositionRow)
            Return rowSELDALIX_GenerateEODHoldingPositionRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies structure and settings but no rows, and it gets its new
            ' instance through CreateInstance, which is why the cast to this typed class holds.
            ' InitVars then points the copy's fields at the copy's own columns by name.
            Dim cln As SELDALIX_GenerateEODHoldingPositionDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODHoldingPositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SELDALIX_GenerateEODHoldingPositionDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnUnGnL = MyBase.Columns("UnGnL")
            Me.columnUnGnLPerc = MyBase.Columns("UnGnLPerc")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnWAV = MyBase.Columns("WAV")
            Me.columnUnGnLSC = MyBase.Columns("UnGnLSC")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnDenomPrice = MyBase.Columns("DenomPrice")
        End Sub
        
    End Class
    
End Class
End Namespace
