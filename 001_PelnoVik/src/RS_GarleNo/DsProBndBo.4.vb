' Supplies two pieces of a typed DataSet: an XML schema provider for one nested report table, and
' the column plumbing for a second nested table with 25 columns. The schema method builds a
' complex type that accepts any XSD content plus a diffgram element. It then adds the dataset's
' own schema to the caller's schema set unless the byte scan finds a copy already there. The
' second table keeps one DataColumn field per column, and InitVars binds those fields to the live
' columns by name; the serialization constructor and Clone both call it after their columns exist.
' Rows are read by index and added either whole or from 25 typed values.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Builds the schema type that describes this table to XML serialization and makes sure
            ''' the enclosing dataset's schema is registered in xs. A fresh DsProBndBo is created
            ''' only to read its Namespace and its serializable schema. The returned type is the
            ''' same whether the dataset schema was newly added or found already present; only the
            ''' effect on xs differs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard admits zero or more elements from the XSD namespace, so an
                ' inline schema may be absent or repeated; Decimal.MaxValue is how XmlSchemaAny
                ' expresses an unbounded maximum.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where a DataSet writes row data and change state; Lax processing
                ' validates an element only when a matching schema is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so XML read against this type is tied to
                ' this dataset's namespace and to this exact table type name.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RPTMSTTRNDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When xs holds nothing under the dataset schema's target namespace, the schema is
                ' added directly. Otherwise every schema already stored under that namespace is
                ' compared with it before anything is added.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema and is written once; s2 is reused for
                    ' each candidate and emptied with SetLength(0) before each write, so bytes
                    ' left from a longer earlier candidate cannot linger.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of equal serialized length are scanned. For example,
                            ' a 4,000-byte candidate against a 3,990-byte dataset schema is
                            ' skipped without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions are rewound, and each pass reads one byte from
                                ' each stream. The loop stops either at the end of s1 or on an
                                ' unequal pair, and its body is empty because all the work happens
                                ' in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schema is already in
                                ' xs, so the method returns early without adding it again; the
                                ' Finally block still runs and closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early return and any exception thrown
                        ' by Write, so both memory streams are closed in all cases.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema under the namespace passed the byte scan, or when
                ' xs had none under it; later calls will then find this schema and return early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetBndMstFundViewDataTable
            Inherits TypedTableBase(Of sp_GetBndMstFundViewRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name, so the typed accessors
            ''' avoid a string lookup on every call. The fields are set only by InitVars; until it
            ''' runs, or when a name is absent from Columns, the field is Nothing and its accessor
            ''' returns Nothing.
            ''' </summary>
            Private columnMaturityDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            ''' <summary>
            ''' MarketValueFC is filled from a Double in the value-taking Add overload, while the
            ''' cost fields next to it are filled from Decimal, so arithmetic across them needs an
            ''' explicit conversion.
            ''' </summary>
            Private columnMarketValueFC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnAvgCost As DataColumn
            
            Private columnAvgCostSC As DataColumn
            
            ''' <summary>
            ''' Both sector fields receive Short values in the Add overload, whereas TTrade and
            ''' Tenor receive Integer.
            ''' </summary>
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
            
            ''' <summary>
            ''' PurchaseDate, like MaturityDate, is filled from a Date value in the Add overload.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnTenor As DataColumn
            
            Private columnPVBP As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnSectorName As DataColumn
            
            ''' <summary>
            ''' Constructor for a new, empty table. The table name is set first, then InitClass runs
            ''' inside a BeginInit/EndInit pair, so initialization is completed as one batch at
            ''' EndInit.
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
            ''' Creates a typed table that mirrors the settings of an existing table without copying
            ''' its columns or rows. CaseSensitive, Locale and Namespace are copied only when they
            ''' differ from table.DataSet, so a value the source merely inherited stays inherited
            ''' here. The table must belong to a DataSet, because table.DataSet is dereferenced
            ''' unconditionally.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, "en-US" against "en-US"
                ' counts as equal and leaves Locale unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base DataTable constructor rebuilds the schema and
            ''' rows from info, and InitVars must follow it because the column fields are plain
            ''' references that have to be rebound to the restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors like this one return the cached field directly, so they give a
            ''' usable column only after InitVars has bound it.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count; Browsable(false) keeps it out of designer
            ''' property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' index is a zero-based position in Rows, and an out-of-range value throws from
            ''' DataRowCollection. The cast assumes that the row at that position is an
            ''' sp_GetBndMstFundViewRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetBndMstFundViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetBndMstFundViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four change events use sp_GetBndMstFundViewRowChangeEventHandler, so handlers
            ''' are typed to this table's row class rather than to a plain DataRow.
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
            ''' Adds a row that already exists, such as one from NewRow; DataRowCollection.Add
            ''' throws if the row already belongs to a table or violates a constraint.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstFundViewRow(ByVal row As sp_GetBndMstFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller can keep a
            ''' reference. Every column must be given a value, because this overload has no way to
            ''' leave one unset.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBndMstFundViewRow( _
                        ByVal MaturityDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal MarketValueFC As Double,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal AvgCost As Decimal,  _
                        ByVal AvgCostSC As Decimal,  _
                        ByVal qKLSESector As Short,  _
                        ByVal qIntSector As Short,  _
                        ByVal Price As Double,  _
                        ByVal UnGnL As Decimal,  _
                        ByVal TTrade As Integer,  _
                        ByVal qAssetClass As String,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal qMasterID As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal Tenor As Integer,  _
                        ByVal PVBP As Double,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal StockCurrency As String,  _
                        ByVal SectorName As String) As sp_GetBndMstFundViewRow
                Dim row As sp_GetBndMstFundViewRow = CType(Me.NewRow,sp_GetBndMstFundViewRow)
                ' The 25 values are assigned by position through ItemArray, so their order must
                ' match the table's column order. Swapping two arguments of the same type, such as
                ' CostFC and CostSC, goes undetected.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qStockCode, StockName, UnitFaceValue, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, qKLSESector, qIntSector, Price, UnGnL, TTrade, qAssetClass, PurchaseYTM, ValueYTM, AccruedInterest, qMasterID, PurchaseDate, Tenor, PVBP, AmortAccreation, StockCurrency, SectorName}
                ' ItemArray converts each value to its column's type while the row is still
                ' detached; if a conversion fails, the row is never added to Rows.
                row.ItemArray = columnValuesArray
                Me.Rows.Add(row)
                Return row
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance and copies the schema but not
            ''' the rows. InitVars then binds the clone's fields to the clone's own columns, so its
            ''' accessors do not point at this table's columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetBndMstFundViewDataTable = CType(MyBase.Clone,sp_GetBndMstFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets DataTable operations such as Clone create an instance of this typed class
            ''' rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetBndMstFundViewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in Columns, and a name missing from the collection
            ''' leaves that field Nothing without raising an error. It is Friend, so other code in
            ''' the assembly, not only this class, can call it to rebind the fields.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' Like every lookup above, this one depends on the exact column name string, so
                ' renaming a column means changing its string here as well.
                Me.columnSectorName = MyBase.Columns("SectorName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
