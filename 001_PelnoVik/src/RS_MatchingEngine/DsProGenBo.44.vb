' Builds the schema and typed access for two tables of the DsProGenBo data set: a 39-column
' holding table keyed on qMasterFlag, HistoryDate and qMasterID, and a CheckRecordCount table that
' defines no columns. The base DataTable creates every holding-table row through
' NewRowFromBuilder, so each row is the typed row class and the casts in the event overrides hold.
' Row change and delete notifications first run the base DataTable handlers and then are raised
' again as typed events when a handler is attached. For XML, the holding table describes itself
' with a schema type that refers to the data set's own schema. That schema is added to the
' caller's schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Security.Permissions
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.IO
Imports System.ServiceModel

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        
        ''' <summary>
        ''' Creates the 39 columns in a fixed order, and that order sets each value's position in
        ''' ItemArray and in serialized rows. It then applies the key, null and length rules. The
        ''' constraint is added only after its three columns are in Columns, because a constraint
        ''' can only reference columns the table already owns. Moving, renaming or retyping a column
        ''' changes how data loaded from XML or by position lines up with it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in XML
            ' rather than as an attribute.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' Amounts and face values use Decimal, which keeps exact base-ten values. The rate and
            ' price columns further down use Double, which can carry binary rounding error.
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            ' UTFlag is a Short, unlike the Integer qMasterFlag, so it cannot hold values outside
            ' -32768 to 32767.
            Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwapExRate)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            ' The final True makes these three columns the table's PrimaryKey. A row whose
            ' qMasterFlag, HistoryDate and qMasterID all equal an existing row's raises a
            ' ConstraintException. For example, two rows with flag 1, the same HistoryDate and
            ' qMasterID "A" clash even if their ParcelID differs, because ParcelID is not part of
            ' the key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' Most columns reject DBNull with a NoNullAllowedException. The only nullable ones are
            ' those never given AllowDBNull = False: Frequency, DayCountBasis, FixedRate, WSPrice,
            ' ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal, DerType and
            ' SwapExRate.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            ' MaxLength affects only string columns. Storing a longer string, such as a
            ' 51-character ParcelID, throws an ArgumentException instead of truncating the value.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status holds at most one character, so a longer status code fails rather than being
            ' cut.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            ' ValCode, FloatIndex and SecFloatIndex get length caps but stay nullable, so DBNull
            ' is allowed while an over-long string is not.
            Me.columnValCode.MaxLength = 50
            Me.columnFloatIndex.MaxLength = 15
            Me.columnSecFloatIndex.MaxLength = 15
            Me.columnDerType.MaxLength = 3
            ' StockCurrency is the only column after fRefPrice that rejects nulls. It is capped at
            ' three characters, the same limit as DerType.
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that belongs to no Rows collection until it is passed to
        ''' Rows.Add, where the key and null rules are checked. No column sets a DefaultValue, so
        ''' each non-nullable column starts as DBNull and must be assigned before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for each row it builds, whether from NewRow or from loaded
        ''' data or XML. Returning the typed row here is what lets the casts to the typed row class
        ''' elsewhere succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use, so the row arrays it allocates are of
        ''' the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' All four row-event overrides follow one pattern: the base call runs first, so listeners
        ''' on the plain DataTable event hear of the row before listeners on the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' VB's hidden ...Event backing field is Nothing until a handler subscribes, so no
            ' typed argument object is created when nobody listens.
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. A RowChanging handler, base or typed, that throws keeps
        ''' the change from taking effect, and e.Action says what kind of change it is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after deletion. When the row was removed with Delete it is in the Deleted state, so
        ''' reading its current values throws and handlers must ask for DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion while e.Row still has its current values, so this is the last point
        ''' where a handler can read them directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once. Delete, by contrast, marks the row
        ''' Deleted and keeps it until AcceptChanges, so a removed row leaves no pending deletion
        ''' behind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the table's XML schema type: a sequence of any XSD-namespace content followed
        ''' by one diffgram element. The data set's schema is placed in xs so that content can be
        ''' resolved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is built only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how this API says "unbounded", so any
            ' number of schema elements, including none, may appear.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates such content where a matching schema is known and skips it
            ' otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear exactly once, because MaxOccurs keeps its default
            ' of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue requires any instance attribute to equal these strings exactly: the data
            ' set's namespace and this table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the data set's target namespace, each one is
            ' written out and compared byte for byte with the freshly written data set schema. An
            ' identical one means nothing needs adding, and the type is returned at once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of the previous candidate
                        ' schema from trailing into this comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so streams of different size are rejected
                        ' without reading them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1, so
                            ' only a full match leaves Position equal to Length. For example, if
                            ' two 500-byte streams first differ at the 120th byte, s1.Position is
                            ' 120 after that read, which is not 500, so the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or when none matched byte for
            ' byte. A differing schema for the same namespace then stays in xs alongside this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CheckRecordCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckRecordCountRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, DataTable's initialization pattern. InitClass
        ''' is empty here, so the table ends with no columns and its rows can hold no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckRecordCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' CaseSensitive, Locale and Namespace are copied only where the given table overrides its
        ''' DataSet's value, so otherwise this table keeps inheriting them from the DataSet it
        ''' joins. The given table must belong to a DataSet, because each comparison reads
        ''' table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name such as en-US,
            ' so two culture objects with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from info. InitVars then rebinds column fields,
        ''' and it has none to bind here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. The value includes rows
        ''' marked Deleted that have not yet been accepted.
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
        ''' Returns the row at a zero-based position in Rows, cast to the typed row. Positions
        ''' include Deleted rows, and an index outside 0 to Count - 1 fails in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckRecordCountRow
            Get
                Return CType(Me.Rows(index),CheckRecordCountRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each event uses the CheckRecordCountRowChangeEventHandler delegate. VB gives each one a
        ''' hidden backing field, such as CheckRecordCountRowChangingEvent, that is Nothing until
        ''' something subscribes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanging As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanged As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleting As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleted As CheckRecordCountRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewCheckRecordCountRow. Rows.Add raises the row-change events
        ''' and throws if the row already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCheckRecordCountRow(ByVal row As CheckRecordCountRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The value array is empty because the table
        ''' has no columns, so the returned row carries no data of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCheckRecordCountRow() As CheckRecordCountRow
            Dim rowCheckRecordCountRow As CheckRecordCountRow = CType(Me.NewRow,CheckRecordCountRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowCheckRecordCountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckRecordCountRow)
            Return rowCheckRecordCountRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the schema, which is
        ''' why the cast to CheckRecordCountDataTable holds. InitVars then rebinds fields on the
        ''' copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckRecordCountDataTable = CType(MyBase.Clone,CheckRecordCountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Without this override the base would create a plain DataTable, and the cast in Clone
        ''' would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckRecordCountDataTable()
        End Function
        
        ''' <summary>
        ''' Called after cloning and deserialization to bind column fields. The body is empty
        ''' because InitClass creates no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns or constraints, so the schema built by the constructor is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row, which joins the table only through AddCheckRecordCountRow
        ''' or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCheckRecordCountRow() As CheckRecordCountRow
            Return CType(Me.NewRow,CheckRecordCountRow)
        End Function
        
    End Class
    
End Class
End Namespace
