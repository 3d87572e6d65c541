' Defines part of the DsProGenBo typed DataSet: the delete events and schema method of one typed
' table, and the whole typed DataTable for a twelve-column result whose rows are typed
' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow objects. Building that table runs
' InitClass, which creates the columns, stores them in private fields and sets their constraints.
' The deserialization and Clone paths instead call InitVars, which re-reads those fields from
' Columns by name. The value-based add method fills a row through ItemArray, so its arguments must
' follow the column order InitClass sets. GetTypedTableSchema builds the XML schema type for the
' table and adds the DataSet schema to the caller's set unless its byte comparison finds a match
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexDailyTrialBalanceMstRow)
            
            ''' <summary>
            ''' Calls the base first so DataTable's own RowDeleted handling runs before the typed
            ''' event. The CType cast assumes every row here is a LorvoVexDailyTrialBalanceMstRow; any
            ''' other row type throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The hidden event backing field, the event name plus Event, is Nothing while no
                ' handler is attached, so with no handlers no typed argument object is built and
                ' nothing is raised.
                If (Not (Me.LorvoVexDailyTrialBalanceMstRowDeletedEvent) Is Nothing) Then
                    ' e.Action is passed on unchanged, so typed handlers see the same
                    ' DataRowAction that the base RowDeleted event reported.
                    RaiseEvent LorvoVexDailyTrialBalanceMstRowDeleted(Me, New LorvoVexDailyTrialBalanceMstRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted; the base call comes first, so untyped
            ''' RowDeleting handlers see the row before typed handlers do, and the same row-type
            ''' cast rule as OnRowDeleted applies.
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
                ' Rows.Remove deletes the row and accepts that change at once, so no pending
                ' delete is left for a later update; it goes through the RowDeleting and
                ' RowDeleted notifications handled by the two overrides above.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type named by the table's XmlSchemaProvider attribute: a sequence
            ''' of any number of elements from the XSD namespace followed by one diffgram element,
            ''' marked with fixed namespace and tableTypeName attributes. It also adds the DataSet's
            ''' schema to xs unless the comparison below finds a matching copy already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema; the method does not keep it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First particle: zero to unbounded elements from the XSD namespace, with
                ' Decimal.MaxValue standing for unbounded, validated laxly so that an inline
                ' schema can sit ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second particle: one element from the diffgram namespace, since MinOccurs is set
                ' to 1 and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values tie the type to this DataSet's namespace and to this
                ' table's class name, so a reader of the schema can map the XML back to the typed
                ' table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison below runs only when xs already holds schemas under the same
                ' target namespace; otherwise the DataSet schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are serialized to memory so they can be compared as raw
                        ' bytes rather than as object graphs.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated on every pass so that it holds only the candidate
                            ' schema currently being checked.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes;
                            ' for example, 4,210 bytes against 4,198 moves straight on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream; the loop stops at the
                                ' first unequal pair or when s1 reaches its end, and the body is
                                ' empty because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match: the type is returned
                                ' early and dsSchema is not added to xs a second time.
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
                ' Reached when xs had no schema for the namespace or no candidate matched, so the
                ' DataSet schema is added before the type is returned.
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
            ''' Each column field is set either by InitClass in the public constructor or by
            ''' InitVars after deserialization and Clone; the column properties below return these
            ''' fields directly.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table is named before InitClass runs, and BeginInit and EndInit bracket
                ' column creation so initialization completes only once all columns and
                ' constraints exist.
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table but creates no columns and does not call
                ' InitVars, so the column fields stay Nothing after this constructor.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its own DataSet's value, so table.DataSet must not be Nothing when
                ' this runs.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two CultureInfo objects with the same
                ' name count as equal; en-US against en-US copies nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then binds the fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field as it stands, so it is Nothing when neither InitClass nor InitVars
            ''' has set it.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows with no state filter, so rows marked Deleted but
                    ' not yet accepted are included.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Get
                    ' The index is a zero-based position in Rows, and the cast expects the row
                    ' stored at that position to be of the typed row class.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of these four events receive the typed row change argument; each event's
            ''' backing field stays Nothing until a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                ' Adds a row built elsewhere, normally from NewRow; Rows.Add refuses a row that
                ' already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow( _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ExchgRate As Double,  _
                        ByVal qBankAccNo As String,  _
                        ByVal MaturityDate As Date,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal PaymentEntityLoc As String,  _
                        ByVal FoCshProposeAccruedValuation As Integer) As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                ' The cast expects NewRow to produce the typed row class for this table; the new
                ' row stays detached until Rows.Add.
                Dim rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                ' The array order must match the column order from InitClass, with qMasterID at 0
                ' through FoCshProposeAccruedValuation at 11; swapping PurchaseYTM and ExchgRate
                ' would go unnoticed because both are Double.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qProductType, qFundCode, qStockCode, UnitFaceValue, PurchaseYTM, ExchgRate, qBankAccNo, MaturityDate, PurchaseDate, PaymentEntityLoc, FoCshProposeAccruedValuation}
                ' Setting ItemArray checks each value against its column, so a string longer than
                ' the column's MaxLength, such as a four-character qProductType against its limit
                ' of 3, is rejected with an ArgumentException.
                rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.ItemArray = columnValuesArray
                ' The row is attached and the same instance is returned, so later edits through it
                ' change the row in this table.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Return rowpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure but no rows; InitVars then points the fields at
                ' the clone's own columns, so the clone's column properties do not return this
                ' table's columns.
                Dim cln As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh instance; the public
                ' constructor runs InitClass, so the new table starts with all twelve columns.
                Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Fields are looked up by column name; a missing name makes the string indexer
                ' return Nothing, and the field is left Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order the value-based add method relies on; each has no
                ' expression and maps to an XML child element.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' UnitFaceValue is stored as Decimal while PurchaseYTM and ExchgRate are Double,
                ' so the values passed to the add method keep those types.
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
                ' All twelve columns disallow DBNull, and only the six string columns get a
                ' MaxLength, so a string longer than its limit is rejected on assignment.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' With a limit of 3, a value such as "ABC" is accepted and "ABCD" is rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' The constraints are set after all columns are added, still inside the BeginInit
                ' and EndInit bracket of the public constructor.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnqBankAccNo.AllowDBNull = false
                ' qBankAccNo and PaymentEntityLoc share a 20-character limit, so a 21-character
                ' value in either is rejected.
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
