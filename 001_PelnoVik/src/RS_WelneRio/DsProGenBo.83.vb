' Defines typed DataSet tables. The first part ends the daily trial balance table with its delete
' event hooks, a direct row removal and its XML schema provider. The second part is a full typed
' table for position rows selected by maturity date, with twelve required columns. The constructor
' calls InitClass, which builds the columns and stores them in private fields. After Clone or
' deserialization, InitVars looks the same columns up again by name so the typed column properties
' still point at live columns. The Add overload that takes values relies on InitClass's column
' order, because it fills ItemArray by position.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstDataTable
            Inherits TypedTableBase(Of LorvoVexDailyTrialBalanceMstRow)
            
            ''' <summary>
            ''' Calls the base handler first so the table's untyped RowDeleted subscribers run, then
            ''' raises the typed event. CType throws InvalidCastException if e.Row is not a
            ''' LorvoVexDailyTrialBalanceMstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The hidden event field is Nothing while no handler is attached, so this check
                ' skips building the typed event args when nobody listens.
                If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleted(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so typed handlers can still read its current
            ''' values. The pattern matches OnRowDeleted: base handler first, then the typed event
            ''' only if there are subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleting(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection altogether instead of marking it
            ''' Deleted. No pending delete is left for a later database update, unlike calling
            ''' Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDailyTrialBalanceMstRow(ByVal row As LorvoVexDailyTrialBalanceMstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table to XmlSerializer and makes sure
            ''' the DataSet's own schema is in xs, adding it at most once per matching content.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, so an inline schema may travel with the data; Lax validates them only
                ' where a definition is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                ' The second wildcard requires at least one element from the diffgram namespace;
                ' with MaxOccurs left at its default of 1, that is exactly one diffgram payload.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed namespace comes from a newly built DsProGenBo, so it always reflects
                ' the DataSet's declared namespace rather than any caller's instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This fixed attribute names the typed table class, which tells a reader which
                ' table type the payload belongs to.
                attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is serialized and compared byte by byte with every schema xs
                ' already holds for the same target namespace. Finding a match returns early, so
                ' an equal schema is not added twice.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the DataSet schema's bytes once. s2 is refilled for each
                        ' candidate schema in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Clearing s2 before each Write stops bytes from an earlier candidate
                            ' from being left in the stream and skewing the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A byte comparison only happens when the lengths agree. For example,
                            ' a 1200-byte schema is never compared with a 1201-byte candidate; the
                            ' loop moves straight on to the next one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams. The loop stops at
                                ' the first unequal pair or when s1 runs out. Since the lengths
                                ' are equal, s2 cannot run out first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the type is
                                ' returned without touching xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this target namespace or when no candidate
                ' matched. The DataSet schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            
            ''' <summary>
            ''' Cached column references are filled by InitClass during construction and refreshed
            ''' by InitVars after Clone or deserialization; the column properties below return these
            ''' fields.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnPaymentEntityLoc As DataColumn
            
            Private columnFoCshProposeAccruedValuation As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs. BeginInit and EndInit wrap the column
            ''' setup so the table finishes initializing as one unit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns.
            ''' table.DataSet must not be Nothing, because three comparisons read its settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet, so a value the table merely inherited stays inherited rather
                ' than becoming fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString name, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' The base constructor restores the columns from serialized data. InitVars then points
            ''' the cached fields at those restored columns, because InitClass does not run on this
            ''' path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each typed column property returns the cached DataColumn field. It returns Nothing
            ''' if InitVars could not find the column by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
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
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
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
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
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
            Public ReadOnly Property PaymentEntityLocColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntityLoc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshProposeAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnFoCshProposeAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which includes rows marked Deleted until changes are accepted.
            ''' Browsable(false) hides the property from designer property grids.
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
            ''' Indexes Rows directly and casts to the typed row. An index outside 0 to Count minus
            ''' 1 throws, as the underlying collection does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow and must not already belong to a table;
            ''' Rows.Add throws otherwise. Column constraints are checked when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a typed row, fills all twelve values at once and appends it. The parameter
            ''' order has to match the column order in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal qMasterID As String, ByVal qProductType As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal PurchaseYTM As Double, ByVal ExchgRate As Double, ByVal qBankAccNo As String, ByVal MaturityDate As Date, ByVal PurchaseDate As Date, ByVal PaymentEntityLoc As String, ByVal FoCshProposeAccruedValuation As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Dim rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                ' ItemArray assigns by position, so swapping MaturityDate and PurchaseDate here
                ' would quietly store each date in the other's column, since both columns are
                ' Date.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qProductType, qFundCode, qStockCode, UnitFaceValue, PurchaseYTM, ExchgRate, qBankAccNo, MaturityDate, PurchaseDate, PaymentEntityLoc, FoCshProposeAccruedValuation}
                ' String values are checked against MaxLength when they are assigned. For example,
                ' a qProductType of "ABCD" (4 characters) exceeds the limit of 3 and is rejected
                ' before the row is added.
                rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Return rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance built by CreateInstance.
            ''' InitVars then rebinds the cached fields to the clone's own columns, so its typed
            ''' properties do not refer to another table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it needs a new table of the same typed class,
            ''' for example when cloning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A name that is not found leaves its field Nothing, so
            ''' these names must stay in step with InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
                Me.columnFoCshProposeAccruedValuation = MyBase.Columns("FoCshProposeAccruedValuation")
            End Sub
            
            ''' <summary>
            ''' Creates, adds and constrains every column. The order of the Columns.Add calls fixes
            ''' the positions that ItemArray and the value-based Add overload depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A Nothing expression makes this an ordinary stored column rather than a computed
                ' one. MappingType.Element writes each value as a child XML element of the row.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnPaymentEntityLoc = New DataColumn("PaymentEntityLoc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntityLoc)
                Me.columnFoCshProposeAccruedValuation = New DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
                ' All twelve columns reject DBNull, so every row needs a value in each column
                ' before it can be added.
                Me.columnqMasterID.AllowDBNull = false
                ' The string limits are 100, 3, 15, 50, 20 and 20 characters for the six string
                ' columns. The Decimal, Double, Date and Integer columns get no length limit.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnPaymentEntityLoc.AllowDBNull = false
                Me.columnPaymentEntityLoc.MaxLength = 20
                Me.columnFoCshProposeAccruedValuation.AllowDBNull = false
            End Sub
            
        End Class
        
    End Class
    
End Namespace
