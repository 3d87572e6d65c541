' Supplies the XML schema and typed column access for two report tables nested inside the
' DsProBndBo DataSet. GetTypedTableSchema describes the sp_RPTMSTTRNDetails table for XML
' serialization. It builds a complex type and registers the DataSet's own schema in the caller's
' schema set, unless a byte-identical copy is already there. The sp_GetBndMstFundView table keeps
' one field per column, exposes each field through a property and adds rows either whole or from
' 25 positional values. Every path that produces a table must end with the column fields bound
' (InitClass in the public constructor, InitVars after deserialization or Clone), or the column
' properties return Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Returns a complex type whose content is any number of XML Schema elements followed
            ''' by one diffgram element, tagged with two fixed attributes naming the DataSet
            ''' namespace and the table type. As a side effect it may add the DataSet schema to xs,
            ''' so callers sharing one schema set across several tables get that schema at most once
            ''' when identical copies are detected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace,
                ' validated laxly, meaning they are checked only where a matching declaration is
                ' known and otherwise accepted.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one diffgram element, since MinOccurs is 1 and
                ' MaxOccurs keeps its default of 1; it must come after the schema elements because
                ' both sit in one sequence.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values force any instance to carry exactly this namespace and
                ' table type name, which lets a reader map the XML back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RPTMSTTRNDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The comparison below only runs when xs already holds at least one schema for the
                ' same target namespace; otherwise execution falls straight through to the Add at
                ' the end.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the DataSet schema once; s2 is reused as a scratch buffer for
                    ' each candidate schema in the set.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema registered under the DataSet's target namespace,
                        ' since a set can hold more than one per namespace.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 first discards the previous candidate's bytes, so its
                            ' Length reflects only the schema written next.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length check is a cheap filter before byte comparison; for example a
                            ' 1200-byte stored schema against a 1180-byte one is rejected without
                            ' reading a byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written and sit at their ends, so they
                                ' are rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step while bytes agree; it stops at the
                                ' end of s1 or at the first differing byte. Because the lengths
                                ' are equal here, s2 cannot run out before s1 does.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema existed for the namespace or none matched byte for byte;
                ' the DataSet schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetBndMstFundViewDataTable
            Inherits TypedTableBase(Of sp_GetBndMstFundViewRow)
            
            ''' <summary>
            ''' Public constructor sets the table name, then runs InitClass between BeginInit and
            ''' EndInit so the column setup happens inside one initialization bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetBndMstFundView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' owning DataSet's, so matching values keep following the DataSet. The source table
            ''' must belong to a DataSet, or reading table.DataSet fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, that is by culture name; for example
                ' "en-US" against "en-GB" differ, so the table's own locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three
                ' inherited settings above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the table from the serialized data,
            ''' then InitVars binds the column fields by name. Without that call every column
            ''' property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a field bound by InitClass or InitVars, so it is
            ''' Nothing if neither has run or if the named column is absent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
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
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostSCColumn() As DataColumn
                Get
                    Return Me.columnAvgCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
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
            Public ReadOnly Property UnGnLColumn() As DataColumn
                Get
                    Return Me.columnUnGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTradeColumn() As DataColumn
                Get
                    Return Me.columnTTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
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
            Public ReadOnly Property TenorColumn() As DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PVBPColumn() As DataColumn
                Get
                    Return Me.columnPVBP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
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
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Count mirrors Rows.Count and is hidden from property browsers through
            ''' Browsable(false).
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
            ''' Typed indexer: an out-of-range index throws from the Rows collection, and the cast
            ''' relies on every stored row being a sp_GetBndMstFundViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBndMstFundViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetBndMstFundViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The table declares four typed notifications, changing, changed, deleting and
            ''' deleted, all sharing the sp_GetBndMstFundViewRowChangeEventHandler delegate type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowChanging As sp_GetBndMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowChanged As sp_GetBndMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowDeleting As sp_GetBndMstFundViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstFundViewRowDeleted As sp_GetBndMstFundViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere; it should come from this table's NewRow, since Rows.Add
            ''' rejects a row that already belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstFundViewRow(ByVal row As sp_GetBndMstFundViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. Every value type parameter is
            ''' non-nullable, so this overload cannot store DBNull in those columns; nullable values
            ''' need NewRow and individual assignment instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a detached row with this table's schema; the cast to the typed
                ' row class depends on the table creating rows of that class.
                Dim rowsp_GetBndMstFundViewRow As sp_GetBndMstFundViewRow = CType(Me.NewRow,sp_GetBndMstFundViewRow)
                ' Values are positional: index 0 goes to MaturityDate and index 24 to SectorName,
                ' 25 in all. The array order must match the table's column order, so inserting or
                ' reordering a column means updating this array and the parameter list together.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qStockCode, StockName, UnitFaceValue, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, qKLSESector, qIntSector, Price, UnGnL, TTrade, qAssetClass, PurchaseYTM, ValueYTM, AccruedInterest, qMasterID, PurchaseDate, Tenor, PVBP, AmortAccreation, StockCurrency, SectorName}
                ' ItemArray assigns by column index and converts each value to the column's type;
                ' a value the column cannot accept throws before the row is added.
                rowsp_GetBndMstFundViewRow.ItemArray = columnValuesArray
                ' The row joins the table only here, after all values are set, so the row-change
                ' notifications see a fully populated row.
                Me.Rows.Add(rowsp_GetBndMstFundViewRow)
                Return rowsp_GetBndMstFundViewRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure without rows and builds the new table through
            ''' CreateInstance; InitVars then binds the clone's column fields to the clone's own
            ''' columns rather than leaving them as they were at creation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast succeeds because CreateInstance returns this same typed class.
                Dim cln As sp_GetBndMstFundViewDataTable = CType(MyBase.Clone,sp_GetBndMstFundViewDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, which
            ''' keeps Clone and similar operations returning the typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetBndMstFundViewDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field by looking the column up by name. The string indexer of the
            ''' Columns collection returns Nothing for an unknown name, so a renamed or missing
            ''' column leaves its property Nothing without raising an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Names here must match the column names exactly, as they appear in the incoming
                ' data or schema; a lookup is the only link between field and column after
                ' deserialization or cloning.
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
                ' SectorName is the last of the 25 bindings, matching the last position in the
                ' value array used when adding rows.
                Me.columnSectorName = MyBase.Columns("SectorName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
