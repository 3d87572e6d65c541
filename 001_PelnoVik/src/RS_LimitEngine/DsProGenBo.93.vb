' Part of a typed ADO.NET DataSet. It holds the end of one table class and a complete second table
' class with twelve columns. The first class passes the base delete notifications on to typed
' events, removes rows, and supplies the XML schema type that the serializer asks for. When it
' does this it adds the DataSet's own schema to the caller's schema set unless a matching one is
' already there. The second class keeps its DataColumn objects in private fields that all of its
' accessors share. InitClass fills those fields when a new table is built, and InitVars fills them
' again by name after cloning or deserialization, so the column names in both methods must stay in
' step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstDataTable
            Inherits TypedTableBase(Of LorvoVexDailyTrialBalanceMstRow)
            
            ''' <summary>
            ''' The base call runs first, so the untyped RowDeleted event fires before the typed
            ''' one. The typed event gets the same row, cast to the typed row class, and the same
            ''' action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' LorvoVexDailyTrialBalanceMstRowDeletedEvent is the delegate field that Visual
                ' Basic creates behind the event. It is Nothing while no handler is attached, so
                ' no event arguments are built when nobody is listening.
                If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleted(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete is applied, after the base class has raised its own
            ''' RowDeleting. A handler therefore still sees the row in its pre-delete state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleting(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
            ''' leaves no Deleted row behind, so a later adapter update has no delete to send for
            ''' it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexDailyTrialBalanceMstRow(ByVal row As LorvoVexDailyTrialBalanceMstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type used to write this table as XML. Its sequence is zero or
            ''' more elements from the XSD namespace followed by one diffgram element. Two fixed
            ''' attributes name the DataSet's namespace and this table's type. As a side effect it
            ''' may add the DataSet schema to xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created here only to read its Namespace and its
                ' serializable schema. It is not returned or stored.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema is compared only when xs already holds schemas for the same target
                ' namespace. Each candidate is written to a stream and compared byte by byte with
                ' the DataSet schema, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim xsdSchema As Schema.XmlSchema = Nothing
                        ' s1 is written once, while s2 is refilled for each candidate schema in
                        ' the loop below.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            xsdSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' Truncating s2 before each write lets one stream be reused. Without
                            ' this, bytes from an earlier, longer candidate would remain after the
                            ' new content.
                            s2.SetLength(0)
                            xsdSchema.Write(s2)
                            ' A candidate is compared byte by byte only when both serialized
                            ' schemas have the same length. A length mismatch moves straight on to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until s1 reaches its end or a byte
                                ' pair differs. For example, with 5-byte streams that differ at
                                ' index 2, the loop stops after reading that pair with s1.Position
                                ' at 3. Since 3 is not 5, this candidate is not a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The streams count as a match when the loop left s1 at its end.
                                ' In that case the type is returned without adding the schema to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return inside the loop as well as on an exception, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for this namespace or when no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            
            ''' <summary>
            ''' These cached columns back the column properties below. InitClass sets them for a new
            ''' table, and InitVars sets them again from Columns by name after Clone or
            ''' deserialization.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityLocColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntityLoc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshProposeAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnFoCshProposeAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this property from designer property grids. It returns
            ''' Rows.Count, which also counts rows marked Deleted until their changes are accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Index into Rows, cast to the typed row. An index outside 0 to Count - 1 throws from
            ''' the underlying row collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed versions of the DataTable row-change events, with the handler signature taking
            ''' the typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, for example from NewRow. Rows.Add throws if the
            ''' row belongs to another table or if any of the twelve non-nullable columns still
            ''' holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position through ItemArray, so the parameter order must match
            ''' the column order created in InitClass. For example, a qProductType of "ABCD" is 4
            ''' characters against a MaxLength of 3, so the assignment throws before the row is
            ''' added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal qMasterID As String, ByVal qProductType As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal PurchaseYTM As Double, ByVal ExchgRate As Double, ByVal qBankAccNo As String, ByVal MaturityDate As Date, ByVal PurchaseDate As Date, ByVal PaymentEntityLoc As String, ByVal FoCshProposeAccruedValuation As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Dim rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Dim columnValuesArray() As Object = New Object() {qMasterID, qProductType, qFundCode, qStockCode, UnitFaceValue, PurchaseYTM, ExchgRate, qBankAccNo, MaturityDate, PurchaseDate, PaymentEntityLoc, FoCshProposeAccruedValuation}
                ' Setting ItemArray on a detached row checks each value against its column's type
                ' and MaxLength. A failure here leaves the table unchanged, because Rows.Add has
                ' not yet run.
                rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Return rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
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
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnPaymentEntityLoc = New DataColumn("PaymentEntityLoc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntityLoc)
                Me.columnFoCshProposeAccruedValuation = New DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
                ' The constraints are set after all columns are added. A column rejecting DBNull
                ' means a row added with that column unset throws at Rows.Add.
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
