' Defines strongly typed DataTable classes nested inside the DsProGenGST DataSet, one holding fund
' expense rows and one holding counterparty records. The expense table sets up its columns and
' constraints in InitClass and rebinds its column fields in InitVars. Rows are created through
' NewRowFromBuilder, so callers get typed rows they can add, find by payment ID, remove or clone.
' Base row events are passed on as typed events. GetTypedTableSchema serves the table's XML schema
' and adds the DataSet schema to a schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GetFundExpenses4TranApprovalDataTable
            Inherits TypedTableBase(Of sp_GetFundExpenses4TranApprovalRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn field that InitClass or InitVars last
            ''' assigned, so it points at the column owned by this table instance, including after
            ''' Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OPEColumn() As DataColumn
                Get
                    Return Me.columnOPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SST_GSTColumn() As DataColumn
                Get
                    Return Me.columnSST_GST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TotalAmountColumn() As DataColumn
                Get
                    Return Me.columnTotalAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; it returns the live count from the Rows
            ''' collection, which includes rows marked deleted but not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows; an index outside 0 to Count minus
            ''' 1 throws from the Rows collection. The cast always succeeds because
            ''' NewRowFromBuilder creates every row as this typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetFundExpenses4TranApprovalRow
                Get
                    Return CType(Me.Rows(index),sp_GetFundExpenses4TranApprovalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row the caller already built, usually from
            ''' Newsp_GetFundExpenses4TranApprovalRow; the table's constraints are checked at this
            ''' point, so a duplicate qPaymentID is rejected here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_GetFundExpenses4TranApprovalRow(ByVal row As sp_GetFundExpenses4TranApprovalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call; the parameter order must match the
            ''' order in which InitClass adds the columns, because the values are assigned by
            ''' position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_GetFundExpenses4TranApprovalRow(ByVal qPaymentID As String, ByVal JournalID As String, ByVal UploadFlag As String, ByVal qFundCode As String, ByVal FundName As String, ByVal InvoiceDate As Date, ByVal PaymentDate As Date, ByVal qExpType As String, ByVal PVExpTypeDesc As String, ByVal ExtraDesc As String, ByVal AccrualCurrency As String, ByVal PayCurrency As String, ByVal MngRebate As Decimal, ByVal OPE As Decimal, ByVal SST_GST As Decimal, ByVal TotalAmount As Decimal, ByVal CashAvailable As Decimal, ByVal KeyInBy As String) As sp_GetFundExpenses4TranApprovalRow
                Dim rowsp_GetFundExpenses4TranApprovalRow As sp_GetFundExpenses4TranApprovalRow = CType(Me.NewRow,sp_GetFundExpenses4TranApprovalRow)
                ' Position decides the target column: qPaymentID lands in column 0, MngRebate in
                ' column 12 and KeyInBy in column 17. Swapping two arguments of the same type
                ' would silently store values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qPaymentID, JournalID, UploadFlag, qFundCode, FundName, InvoiceDate, PaymentDate, qExpType, PVExpTypeDesc, ExtraDesc, AccrualCurrency, PayCurrency, MngRebate, OPE, SST_GST, TotalAmount, CashAvailable, KeyInBy}
                ' The row is still detached here, so the ReadOnly FundName column can still be
                ' written; length and type checks run as the values are assigned.
                rowsp_GetFundExpenses4TranApprovalRow.ItemArray = columnValuesArray
                ' Adding the row triggers the unique and not-null checks, so a repeated qPaymentID
                ' or a Nothing in a required column fails here and the row is not added.
                Me.Rows.Add(rowsp_GetFundExpenses4TranApprovalRow)
                Return rowsp_GetFundExpenses4TranApprovalRow
            End Function
            
            ''' <summary>
            ''' Works because the UniqueConstraint in InitClass makes qPaymentID the primary key; it
            ''' returns Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqPaymentID(ByVal qPaymentID As String) As sp_GetFundExpenses4TranApprovalRow
                Return CType(Me.Rows.Find(New Object() {qPaymentID}),sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows, into an instance created by
                ' CreateInstance.
                Dim cln As sp_GetFundExpenses4TranApprovalDataTable = CType(MyBase.Clone,sp_GetFundExpenses4TranApprovalDataTable)
                ' Rebinds the clone's column fields to its own Columns collection; without this,
                ' the clone's typed accessors could return columns that belong to the original
                ' table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs an empty table of the same kind, such as
            ''' during Clone, so the copy keeps this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetFundExpenses4TranApprovalDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing Columns collection instead of creating
            ''' it, for tables whose columns were built by another path such as cloning. A name
            ''' missing from the collection leaves that field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPaymentID = MyBase.Columns("qPaymentID")
                Me.columnJournalID = MyBase.Columns("JournalID")
                Me.columnUploadFlag = MyBase.Columns("UploadFlag")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnPVExpTypeDesc = MyBase.Columns("PVExpTypeDesc")
                Me.columnExtraDesc = MyBase.Columns("ExtraDesc")
                Me.columnAccrualCurrency = MyBase.Columns("AccrualCurrency")
                Me.columnPayCurrency = MyBase.Columns("PayCurrency")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                Me.columnOPE = MyBase.Columns("OPE")
                Me.columnSST_GST = MyBase.Columns("SST_GST")
                Me.columnTotalAmount = MyBase.Columns("TotalAmount")
                Me.columnCashAvailable = MyBase.Columns("CashAvailable")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates all eighteen columns in the order the typed Add method and ItemArray rely
            ''' on, then sets the key, null, length and read-only rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqPaymentID = New DataColumn("qPaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnJournalID = New DataColumn("JournalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalID)
                Me.columnUploadFlag = New DataColumn("UploadFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnInvoiceDate = New DataColumn("InvoiceDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvoiceDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnqExpType = New DataColumn("qExpType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnPVExpTypeDesc = New DataColumn("PVExpTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVExpTypeDesc)
                Me.columnExtraDesc = New DataColumn("ExtraDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraDesc)
                Me.columnAccrualCurrency = New DataColumn("AccrualCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccrualCurrency)
                Me.columnPayCurrency = New DataColumn("PayCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurrency)
                Me.columnMngRebate = New DataColumn("MngRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnOPE = New DataColumn("OPE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPE)
                Me.columnSST_GST = New DataColumn("SST_GST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSST_GST)
                Me.columnTotalAmount = New DataColumn("TotalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmount)
                Me.columnCashAvailable = New DataColumn("CashAvailable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument marks this constraint as the primary key, which is what makes
                ' Rows.Find and FindByqPaymentID work.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPaymentID}, true))
                ' The payment ID must be present and at most 20 characters long; for example, a
                ' 21-character ID throws when it is assigned.
                Me.columnqPaymentID.AllowDBNull = false
                Me.columnqPaymentID.Unique = true
                Me.columnqPaymentID.MaxLength = 20
                Me.columnJournalID.AllowDBNull = false
                Me.columnJournalID.MaxLength = 19
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnUploadFlag.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' FundName may be changed only while the row is detached; once the row is in the
                ' table, changing it throws. It is also the only string column here that allows
                ' null.
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnInvoiceDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnqExpType.AllowDBNull = false
                Me.columnqExpType.MaxLength = 15
                Me.columnPVExpTypeDesc.AllowDBNull = false
                Me.columnPVExpTypeDesc.MaxLength = 150
                Me.columnExtraDesc.AllowDBNull = false
                Me.columnExtraDesc.MaxLength = 300
                Me.columnAccrualCurrency.AllowDBNull = false
                Me.columnAccrualCurrency.MaxLength = 3
                Me.columnPayCurrency.AllowDBNull = false
                Me.columnPayCurrency.MaxLength = 3
                ' All four amount columns before CashAvailable are required; CashAvailable does
                ' not set AllowDBNull false, so it alone among the decimals may hold DBNull.
                Me.columnMngRebate.AllowDBNull = false
                Me.columnOPE.AllowDBNull = false
                Me.columnSST_GST.AllowDBNull = false
                Me.columnTotalAmount.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema; it is not in Rows until it is passed
            ''' to Addsp_GetFundExpenses4TranApprovalRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetFundExpenses4TranApprovalRow() As sp_GetFundExpenses4TranApprovalRow
                Return CType(Me.NewRow,sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates goes through this factory, which guarantees the typed
            ''' casts in Item, Find and the event handlers succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetFundExpenses4TranApprovalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetFundExpenses4TranApprovalRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so normal change processing finishes before subscribers
            ''' to the typed event see the row and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetFundExpenses4TranApprovalRowChanged(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; a subscriber can throw to reject it, because
            ''' the base handler has already run and the typed event comes after it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetFundExpenses4TranApprovalRowChanging(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after deletion; the row is then in the Deleted state, so reading its current
            ''' values throws, and only original values are available.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetFundExpenses4TranApprovalRowDeleted(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetFundExpenses4TranApprovalRowDeleting(Me, New sp_GetFundExpenses4TranApprovalRowChangeEvent(CType(e.Row,sp_GetFundExpenses4TranApprovalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection at once, without the Deleted state, so a later
            ''' update has no deletion to send back to the data source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetFundExpenses4TranApprovalRow(ByVal row As sp_GetFundExpenses4TranApprovalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute on the table class. It returns a complex
            ''' type that describes the table as schema content plus a diffgram, and it registers
            ''' the DataSet schema in the set only once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                ' Allows zero or more elements from the XML Schema namespace, which is where the
                ' inline table schema is placed.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one diffgram element, since MaxOccurs is left at its default of
                ' 1, to carry the row data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values, so a reader can check the namespace and table
                ' type name against these exact strings.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetFundExpenses4TranApprovalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is serialized once into s1 below and compared against each
                ' schema already in the set under the same target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is not yet in the set, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 before each candidate is written, so bytes left over from
                            ' a longer earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match; only candidates of equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per check, and the loop stops at
                                ' the end of s1 or at the first byte that differs. For two
                                ' 500-byte schemas that differ at the tenth byte, s1 stops at
                                ' position 10 rather than 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema is byte-identical, including when other
                ' schemas share the namespace but differ, so this Add can leave more than one
                ' schema under that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaAAAEInvoiceCounterPartyCalsavoDataTable
            Inherits TypedTableBase(Of aaAAAEInvoiceCounterPartyCalsavoRow)
            
            ''' <summary>
            ''' Each field caches one column of the counterparty table; the fields are filled when
            ''' the columns are set up, so typed access can skip lookup by name.
            ''' </summary>
            Private columnCounterPartyCode As DataColumn
            
            Private columnCounterPartyName As DataColumn
            
            Private columnTIN As DataColumn
            
            Private columnRegistrationNo As DataColumn
            
            Private columnSSTNo As DataColumn
            
            Private columnEmail As DataColumn
            
            Private columnAddress As DataColumn
            
            Private columnAddress1 As DataColumn
            
            Private columnAddress2 As DataColumn
            
            Private columnPostalCode As DataColumn
            
            Private columnCity As DataColumn
            
            Private columnState As DataColumn
            
            Private columnCountry As DataColumn
            
            Private columnTel As DataColumn
            
            Private columnMSICCode As DataColumn
            
            Private columnClassficationCode As DataColumn
            
            Private columnTaxType As DataColumn
            
            Private columnIdentityType As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnEinvoiceFlag As DataColumn
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are the last two columns, following the banking and e-invoice
            ''' fields.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' Sets the table name before building the columns, so the table is identified by that
            ''' name in the DataSet and in its XML form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAAEInvoiceCounterPartyCalsavo"
                ' BeginInit and EndInit wrap the column setup, so work that depends on a complete
                ' schema waits until all columns from InitClass are present.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
