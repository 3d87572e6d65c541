' Defines typed tables nested in the DsProGenBo dataset: the closing members of
' LorvoVexDailyTrialBalanceMstDataTable, and the full
' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable with twelve typed, non-null
' columns. A new table runs InitClass to build its columns and store them in private fields. Clone
' and the deserialization constructor instead call InitVars, which looks the columns up again by
' name. Rows come in through the typed Add overloads, and callers read columns and rows through
' typed properties. The shared schema method builds the XML type for a table and adds the
' dataset's own schema to the caller's schema set only when an identical copy is not already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexDailyTrialBalanceMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexDailyTrialBalanceMstRow)
        
        ''' <summary>
        ''' Calls the base first so the untyped RowDeleted handling runs, then raises the typed
        ''' event with e.Row cast to the typed row and the original DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' VB keeps the event's delegate in a hidden field named after the event plus "Event".
            ' Testing it for Nothing skips building the typed event args when no handler is
            ' attached.
            If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleted(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row leaves the table, so handlers of the typed Deleting event can still
        ''' read its values. As in OnRowDeleted, the base runs first and the typed event is raised
        ''' only if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleting(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexDailyTrialBalanceMstRow(ByVal row As LorvoVexDailyTrialBalanceMstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema type for this table when it is serialized, and as a side effect
        ''' makes sure the dataset's schema is in xs. The type is a sequence of any number of XML
        ''' Schema elements followed by one diffgram element. It carries two fixed attributes: the
        ''' dataset namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            ' No rows from it are used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace;
            ' Decimal.MaxValue is how XmlSchemaAny says unbounded. Lax processing validates those
            ' elements only where a matching schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard must appear at least once and keeps the default MaxOccurs of
            ' one. It holds the diffgram that carries the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the type to the dataset instance's Namespace, so
            ' a reader can match the table to the right dataset schema.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is compared with any schema already in xs under the same target
            ' namespace, so the same schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' With no schema under that namespace, the comparison is skipped and the code goes
            ' straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once with the dataset schema. s2 is cut to length zero on each
                    ' pass and refilled with the candidate schema, so each candidate is compared
                    ' against fresh bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in lockstep and stops at the first
                            ' pair that differs or when s1 reaches its end. For example, two
                            ' 3-byte streams that differ in their first byte stop with s1.Position
                            ' at 1, which is not equal to 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' reused and the method returns before xs.Add, leaving the set
                            ' unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path out of the Try,
                    ' including the early Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte. Either
            ' way the dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built, or by InitVars after a
        ''' clone or deserialization. The matching Column properties return these fields, so they
        ''' stay Nothing until one of those two has run.
        ''' </summary>
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnPaymentEntityLoc As Global.System.Data.DataColumn
        
        Private columnFoCshProposeAccruedValuation As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before the columns are built. BeginInit and EndInit wrap InitClass
        ''' so the columns and their constraints are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and capacity settings from another table but builds no columns.
        ''' table.DataSet is read directly, so the source table must belong to a dataset or a
        ''' NullReferenceException follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' dataset. Otherwise this table keeps following whichever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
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
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the typed fields to those restored columns, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column bound by InitClass or InitVars. Callers use it in column-based
        ''' lookups such as row[column] instead of repeating the column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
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
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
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
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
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
        Public ReadOnly Property PaymentEntityLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentEntityLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoCshProposeAccruedValuationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoCshProposeAccruedValuation
            End Get
        End Property
        
        ''' <summary>
        ''' Counts the rows, including any still marked Deleted. Browsable(false) hides it from
        ''' designer property grids.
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
        ''' Casts the untyped row at the given position to the typed row class. An index outside 0
        ''' to Count-1 fails in the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events use the row-change handler type, whose args carry the typed row
        ''' and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built themselves, which should come from this table's NewRow so
        ''' that it has the typed row class and these columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed in the order the columns were added in InitClass, which must stay
        ''' the same as the order of this array. A string longer than its column's MaxLength is
        ''' rejected: for example, a qProductType of "ABCD" is four characters against a limit of 3.
        ''' Non-null constraints are checked when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal qMasterID As String, ByVal qProductType As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal PurchaseYTM As Double, ByVal ExchgRate As Double, ByVal qBankAccNo As String, ByVal MaturityDate As Date, ByVal PurchaseDate As Date, ByVal PaymentEntityLoc As String, ByVal FoCshProposeAccruedValuation As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Dim rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            Dim columnValuesArray() As Object = New Object() {qMasterID, qProductType, qFundCode, qStockCode, UnitFaceValue, PurchaseYTM, ExchgRate, qBankAccNo, MaturityDate, PurchaseDate, PaymentEntityLoc, FoCshProposeAccruedValuation}
            rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            Return rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and gives it this table's schema.
        ''' InitVars then points the copy's fields at the columns the copy actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations that need a new instance call this, so clones come back as
        ''' this typed class and can be cast as done in Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the column collection. A name that is not present leaves
        ''' its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Creates the twelve columns in the order that the value array of the typed Add overload
        ''' depends on. Each uses MappingType.Element, so it is written as a child element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentEntityLoc)
            Me.columnFoCshProposeAccruedValuation = New Global.System.Data.DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
            ' All twelve columns reject DBNull. The six string columns get length limits:
            ' qMasterID 100, qStockCode 50, qBankAccNo and PaymentEntityLoc 20, qFundCode 15 and
            ' qProductType 3.
            Me.columnqMasterID.AllowDBNull = false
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
