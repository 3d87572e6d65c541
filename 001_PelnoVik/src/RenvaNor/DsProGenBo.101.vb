' Supplies typed access to two tables of the DsProGenBo dataset: a schema callback for the
' SELDALIX_GenerateEODTransaction table, and the SELDALIX_GenerateEODHoldingPosition table with
' its 22 columns. GetTypedTableSchema describes a table for XML serialization in diffgram form,
' and adds the dataset's own schema to the caller's schema set unless a copy that compares equal
' is already there. For the holding-position table, every constructor path ends with its column
' fields bound to live columns. InitVars looks those columns up by name, and the typed properties
' and add methods read the fields or fill rows in column order. InitVars must run again whenever
' the column collection is rebuilt, as after deserialization or cloning.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSerializer uses for this table: any XML Schema
            ''' content first, then one DiffGram element. It also has a side effect on xs. The
            ''' dataset's schema is added to xs unless xs already holds a schema under the same
            ''' target namespace that passes the byte comparison below, so repeated calls with the
            ''' same set do not add it again. xs must not be Nothing, because Contains is called on
            ''' it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A separate dataset instance supplies the namespace for the fixed attribute and
                ' the full dataset schema; nothing else of it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First particle: zero to unbounded elements from the XML Schema namespace,
                ' checked laxly, which is where an inline schema may appear. Decimal.MaxValue is
                ' how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Second particle: MaxOccurs stays at its default of 1, so MinOccurs 1 makes the
                ' DiffGram element required and single. Lax processing validates it only where a
                ' declaration is available.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values. One pins namespace to the dataset's
                ' Namespace, and the other pins tableTypeName to this table class's name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GenerateEODTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the dataset's schema, and its TargetNamespace is
                ' the key used to look for an existing copy in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are created before Try, so the Finally block closes them on
                    ' every exit, including the early Return and any exception from Write or the
                    ' enumeration.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the dataset schema's serialized bytes, written once. Each
                        ' candidate schema from xs is written into s2 in turn for comparison.
                        dsSchema.Write(s1)
                        ' Schemas(namespace) yields every schema in xs with that target namespace,
                        ' so more than one candidate may be compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer earlier
                            ' candidate from trailing a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. A 5,000-byte dataset
                            ' schema and a 4,980-byte candidate are skipped without reading a
                            ' single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, since Write leaves each
                                ' position at its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step, stopping at the first pair of
                                ' bytes that differ or once s1 is exhausted. For two equal
                                ' 5,000-byte streams the loop runs 5,000 times and leaves
                                ' s1.Position at 5,000.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The schema is
                                ' treated as already present, and the method returns without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Nothing checks guard the Close calls; closing releases both streams
                        ' before control leaves the method.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under this target namespace, or when no candidate
                ' passed the comparison. In either case the dataset schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
            
            ''' <summary>
            ''' Each private field caches one DataColumn of this table, so the typed properties
            ''' avoid a lookup by name. InitVars fills all 22 by name, and a field stays Nothing if
            ''' the table has no column of that name.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnUnGnL As Global.System.Data.DataColumn
            
            Private columnUnGnLPerc As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnWAV As Global.System.Data.DataColumn
            
            Private columnUnGnLSC As Global.System.Data.DataColumn
            
            Private columnbranch As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnDenomPrice As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name first, then brackets InitClass with BeginInit and EndInit so
                ' the table's setup is completed as one initialization.
                MyBase.New
                Me.TableName = "SELDALIX_GenerateEODHoldingPosition"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table, but not its columns or rows.
                ' CaseSensitive, Locale and Namespace are taken only when they differ from the
                ' source's dataset; otherwise they are left unset here. Locale is compared by its
                ' ToString name, so two culture objects with the same name count as equal. table
                ' must belong to a DataSet, because table.DataSet is read without a check. Prefix
                ' and MinimumCapacity are copied in every case.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
                ' The base constructor restores the table from the serialized data, and InitVars
                ' then points the typed fields at the restored columns. Without that step every
                ' column property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached field rather than looking the column up
            ''' again, so they reflect the columns present when the fields were last set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' The q prefix is part of the column name itself. InitVars looks up "qFundCode", so
            ''' renaming the column means changing that string as well.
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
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
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnGnLPerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnGnLSC
                End Get
            End Property
            
            ''' <summary>
            ''' The lowercase branch is likewise the exact name InitVars passes to Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DenomPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDenomPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Count comes from Rows.Count, which includes rows in the Deleted state until changes
            ''' are accepted. Browsable(false) hides it from designers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position and casts the result to the typed row. With 3 rows, Item(2)
            ''' is the last one, and Item(3) throws just as Rows(3) would.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODHoldingPositionRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GenerateEODHoldingPositionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events share one delegate type and give handlers a point to attach before
            ''' and after a row changes or is deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODHoldingPositionRowChanging As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODHoldingPositionRowChanged As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODHoldingPositionRowDeleting As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODHoldingPositionRowDeleted As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already created for this table, for example by NewRow. Rows.Add
            ''' throws if the row already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates the row with NewRow so it gets this table's schema, then assigns all 22
            ''' values at once through ItemArray, which writes them by position. The array order
            ''' must match the table's column order: HistoryDate is index 0, PriceCurr index 7,
            ''' ExchgRate index 14 and DenomPrice index 21. The date and numeric parameters are
            ''' value types, so this overload cannot leave any of them as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GenerateEODHoldingPositionRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal StockName As String, ByVal PurchaseDate As Date, ByVal UnitFaceValue As Decimal, ByVal PriceCurr As Double, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal MarketValueFC As Decimal, ByVal CostFC As Decimal, ByVal UnGnL As Decimal, ByVal UnGnLPerc As Decimal, ByVal ExchgRate As Double, ByVal MarketValueSC As Decimal, ByVal CostSC As Decimal, ByVal WAV As Decimal, ByVal UnGnLSC As Double, ByVal branch As String, ByVal ParcelID As String, ByVal DenomPrice As Double) As SELDALIX_GenerateEODHoldingPositionRow
                Dim rowSELDALIX_GenerateEODHoldingPositionRow As SELDALIX_GenerateEODHoldingPositionRow = CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, qProductType, StockName, PurchaseDate, UnitFaceValue, PriceCurr, StockCurrency, FundCurrency, MarketValueFC, CostFC, UnGnL, UnGnLPerc, ExchgRate, MarketValueSC, CostSC, WAV, UnGnLSC, branch, ParcelID, DenomPrice}
                ' ItemArray stores each value in its column and throws on a value the column
                ' cannot take, before the row reaches the table.
                rowSELDALIX_GenerateEODHoldingPositionRow.ItemArray = columnValuesArray
                ' The row joins Rows only here, so a failed ItemArray assignment leaves the table
                ' unchanged.
                Me.Rows.Add(rowSELDALIX_GenerateEODHoldingPositionRow)
                Return rowSELDALIX_GenerateEODHoldingPositionRow
            End Function
            
            ''' <summary>
            ''' The base Clone produces a copy of the schema without the data. InitVars then looks
            ''' each column up again by name in the clone's own collection, so the clone's fields
            ''' match the columns it actually holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SELDALIX_GenerateEODHoldingPositionDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODHoldingPositionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls CreateInstance whenever it needs a new table of this type,
            ''' as in Clone, so copies keep this typed class and its members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New SELDALIX_GenerateEODHoldingPositionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
