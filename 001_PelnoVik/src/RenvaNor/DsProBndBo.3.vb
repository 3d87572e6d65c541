' Supplies the XML schema hook for the sp_RPTMSTTRNDetails table of DsProBndBo and defines
' sp_GetBndMstFundViewDataTable, a DataTable with 25 columns reached through typed properties and
' a typed row indexer. GetTypedTableSchema builds a complex type that accepts schema and diffgram
' content, and adds the dataset's schema to the caller's schema set only when no byte-identical
' copy is already there. In the view table, the public constructor calls InitClass between
' BeginInit and EndInit, while the serialization constructor and Clone call InitVars to rebind the
' column fields by name. Rows enter either as prebuilt typed rows or through the 25-argument Add
' overload, which fills a new row by position through ItemArray.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Builds the schema type that XmlSerializer uses for this table. The type holds a
            ''' sequence of two open wildcards and two fixed attributes. As a side effect, the
            ''' DsProBndBo schema is registered in xs, so that references to its target namespace
            ''' can resolve. The same type object is returned on every path, and only the
            ''' registration step depends on what xs already holds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its Namespace and its serializable
                ' schema; it is not kept after the method returns.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' including none, since MinOccurs is 0 and MaxOccurs is Decimal.MaxValue. Lax
                ' processing validates them only where a matching declaration is found.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The second wildcard requires diffgram content. MinOccurs is 1 and MaxOccurs is
                ' left at its default of 1, so exactly one such element is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the dataset's namespace, so a reader can match
                ' the XML to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed attribute names the table type in the XML; it matches the class name
                ' as written.
                attribute2.FixedValue = "sp_RPTMSTTRNDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared against xs before being added. This keeps the
                ' same schema from being registered twice when several tables of the dataset each
                ' ask for their schema.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema with this target namespace is in xs yet, the comparison block is
                ' skipped and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        ' The candidate schema is serialized once into s1. Each existing schema
                        ' under the same namespace is then serialized into s2 in turn, and the two
                        ' byte streams are compared.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            Dim existingSchema As Schema.XmlSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is emptied before each existing schema is written, so leftover
                            ' bytes from a longer earlier schema cannot affect the next
                            ' comparison.
                            s2.SetLength(0)
                            existingSchema.Write(s2)
                            ' Unequal lengths mean the schemas cannot match, so the byte walk is
                            ' skipped and the loop moves on to the next existing schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams one byte at a time while the
                                ' bytes agree. For two 500-byte streams that differ at byte 120,
                                ' it stops with s1.Position at 121. Because that is short of 500,
                                ' the schema is not treated as a match. The loop body is empty
                                ' because all the work happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered. The method returns without adding
                                ' a duplicate, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and any exception from Write or the
                        ' enumeration, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no existing schema matched byte
                ' for byte. In the second case, xs ends up holding more than one schema for the
                ' same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetBndMstFundViewDataTable
            Inherits TypedTableBase(Of sp_GetBndMstFundViewRow)
            
            ''' <summary>
            ''' Cached references to the table's columns, one field per column, all assigned in
            ''' InitVars by looking up the column name. The typed ...Column properties return these
            ''' fields, so they are Nothing until InitVars has run on this instance.
            ''' </summary>
            Private columnMaturityDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnAvgCost As DataColumn
            
            Private columnAvgCostSC As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnUnGnL As DataColumn
            
            Private columnTTrade As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnTenor As DataColumn
            
            Private columnPVBP As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnSectorName As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named sp_GetBndMstFundView. InitClass runs inside
            ''' BeginInit/EndInit, so the table's initialization is finished as a single batch
            ''' before the constructor returns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetBndMstFundView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace
            ''' are copied only where the source table overrides its DataSet's value; otherwise this
            ''' table keeps its own defaults. Columns and rows are not copied. The source table must
            ''' belong to a DataSet, because table.DataSet is dereferenced without a check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, which is the culture name, so
                ' two CultureInfo objects for the same culture count as equal here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the columns from
            ''' info, then InitVars binds the cached fields to those restored columns. Without that
            ''' step every typed column property would return Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each of the following properties returns one cached column field. Callers can use
            ''' these for expressions, sorting or indexing without looking columns up by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostSCColumn() As DataColumn
                Get
                    Return Me.columnAvgCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnGnLColumn() As DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTradeColumn() As DataColumn
                Get
                    Return Me.columnTTrade
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PVBPColumn() As DataColumn
                Get
                    Return Me.columnPVBP
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last of the 25 column properties; its field is also the last one bound
            ''' in InitVars.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the number of rows, including rows marked Deleted that are still in the
            ''' collection. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows, cast to the typed row. An index
            ''' outside 0 to Count - 1 throws from the DataRowCollection indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBndMstFundViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetBndMstFundViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are typed counterparts to DataTable's RowChanging, RowChanged,
            ''' RowDeleting and RowDeleted. Subscribers attach handlers of the typed handler
            ''' delegate instead of DataRowChangeEventHandler.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowChanging As sp_GetBndMstFundViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowChanged As sp_GetBndMstFundViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowDeleting As sp_GetBndMstFundViewRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowDeleted As sp_GetBndMstFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller has already built, normally one obtained from this
            ''' table's NewRow. Rows.Add throws if the row already belongs to this table or to
            ''' another one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstFundViewRow(ByVal row As sp_GetBndMstFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one value per column. The 25 parameters, all value
            ''' types and strings, can only supply non-null values, so a column cannot be set to
            ''' DBNull through this overload.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBndMstFundViewRow(ByVal MaturityDate As Date, ByVal qStockCode As String, ByVal StockName As String, ByVal UnitFaceValue As Decimal, ByVal MarketValueFC As Double, ByVal CostFC As Decimal, ByVal CostSC As Decimal, ByVal AvgCost As Decimal, ByVal AvgCostSC As Decimal, ByVal qKLSESector As Short, ByVal qIntSector As Short, ByVal Price As Double, ByVal UnGnL As Decimal, ByVal TTrade As Integer, ByVal qAssetClass As String, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal qMasterID As String, ByVal PurchaseDate As Date, ByVal Tenor As Integer, ByVal PVBP As Double, ByVal AmortAccreation As Decimal, ByVal StockCurrency As String, ByVal SectorName As String) As sp_GetBndMstFundViewRow
                ' NewRow gives a detached row shaped by this table's columns. The cast requires
                ' that NewRow produces the typed row class.
                Dim rowsp_GetBndMstFundViewRow As sp_GetBndMstFundViewRow = CType(Me.NewRow,sp_GetBndMstFundViewRow)
                ' The array order must match the column order exactly, because ItemArray assigns
                ' values by position. For example, element 0 goes to MaturityDate and element 24
                ' to SectorName. If columns are reordered or inserted without updating this array,
                ' values land in the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qStockCode, StockName, UnitFaceValue, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, qKLSESector, qIntSector, Price, UnGnL, TTrade, qAssetClass, PurchaseYTM, ValueYTM, AccruedInterest, qMasterID, PurchaseDate, Tenor, PVBP, AmortAccreation, StockCurrency, SectorName}
                rowsp_GetBndMstFundViewRow.ItemArray = columnValuesArray
                ' The row is attached only after all values are set, so the table's row events and
                ' constraints see the row complete.
                Me.Rows.Add(rowsp_GetBndMstFundViewRow)
                Return rowsp_GetBndMstFundViewRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the data, building the new table through
            ''' CreateInstance. InitVars then rebinds the copy's column fields by name, so its typed
            ''' properties refer to the clone's own columns and not to this table's.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetBndMstFundViewDataTable = CType(MyBase.Clone,sp_GetBndMstFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base methods such as Clone create an instance of this typed class instead of a
            ''' plain DataTable; the public constructor is used.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetBndMstFundViewDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by name from the current Columns collection. A
            ''' name missing from the collection leaves its field set to Nothing without an error,
            ''' so renaming a column requires changing the matching string here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by name in DataColumnCollection ignores case when there is no exact
                ' match, so these strings must still match the column names closely.
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
                Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnTTrade = MyBase.Columns("TTrade")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnPVBP = MyBase.Columns("PVBP")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSectorName = MyBase.Columns("SectorName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
