' Two typed tables nested in the DsProGenGST DataSet are defined here: one holds fund,
' expense-type and payee tagging rows keyed on fund code plus expense type, and the other holds a
' wide, flat record of e-invoice history. Each table keeps private DataColumn fields that
' InitClass creates and adds, and InitVars looks them up again by name after cloning or
' deserialization so that the typed accessors point at the live columns. Rows are produced through
' NewRow, which calls NewRowFromBuilder to return the typed row class. The add and remove helpers
' and the row change and delete overrides wrap plain DataTable calls, and the overrides re-raise
' each notification as a typed event carrying the row and its action. The shared
' GetTypedTableSchema builds the XML schema type for a table and adds the DataSet schema to the
' caller's set unless a byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            
            ''' <summary>
            ''' First half of the two-column primary key, created in InitClass and bound again by
            ''' name in InitVars.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqExpType As DataColumn
            
            ''' <summary>
            ''' Filled from the first column of the parent payee row when rows are added through the
            ''' parent-row overload below.
            ''' </summary>
            Private columnqPayeeCode As DataColumn
            
            Private columnPVExpTypeDesc As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Typed events are raised from the OnRowChanged and OnRowDeleted style overrides only
            ''' after the base table has handled the change, so subscribers see the row in its
            ''' updated state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanged As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleting As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleted As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and must come from this table's NewRow. Rows.Add then
            ''' applies the not-null, length and unique-key rules defined in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal row As aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal qFundCode As String, ByVal parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoRow, ByVal parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoRow, ByVal PVExpTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' The row takes its foreign key values from the parent rows rather than from plain
                ' strings, so the tagging row always copies whatever key the parent currently
                ' holds.
                Dim rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow As aaDORDAVIOExpFundPayeeTaggingCalsavoRow = CType(Me.NewRow,aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                ' Positions must follow the column order set up in InitClass: fund code, expense
                ' type, payee code, description, key-in date, key-in by. Slots 1 and 2 start empty
                ' and are filled from the parent rows.
                Dim columnValuesArray() As Object = New Object() {qFundCode, Nothing, Nothing, PVExpTypeDesc, KeyInDate, KeyInBy}
                ' Only column 0 of the parent row is copied. A Nothing parent leaves the slot
                ' unset, so that column's not-null rule decides the outcome when the row is added.
                If (Not (parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo) Is Nothing) Then
                    columnValuesArray(1) = parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo(0)
                End If
                If (Not (parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo) Is Nothing) Then
                    columnValuesArray(2) = parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo(0)
                End If
                ' Assigning the whole ItemArray sets every column in one step. A string longer
                ' than its column's MaxLength, such as a 16-character fund code, is rejected at
                ' this point.
                rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces Constraint1. If a row for fund F1 with expense type E1 already
                ' exists, a second F1/E1 row throws, while F1/E2 is accepted.
                Me.Rows.Add(rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                Return rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqFundCodeqExpType(ByVal qFundCode As String, ByVal qExpType As String) As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' The key values must be passed in primary key order, fund code then expense type.
                ' When no row matches, Find returns Nothing, and the cast passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qExpType}),aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, but
                ' the new object's column fields are still unset. InitVars binds them to the
                ' cloned columns; without it, typed column access on the clone would see Nothing.
                Dim cln As aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base table calls this when cloning or copying, so the copy is also of this
                ' class and the cast in Clone succeeds.
                Return New aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, so these names must match the ones used in InitClass
                ' exactly. A column that is missing by name leaves its field as Nothing instead of
                ' raising an error.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnqPayeeCode = MyBase.Columns("qPayeeCode")
                Me.columnPVExpTypeDesc = MyBase.Columns("PVExpTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which the
                ' parent-row Add overload depends on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqExpType = New DataColumn("qExpType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExpType)
                Me.columnqPayeeCode = New DataColumn("qPayeeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPayeeCode)
                Me.columnPVExpTypeDesc = New DataColumn("PVExpTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVExpTypeDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes fund code plus expense type the primary key. This is what
                ' allows Rows.Find to work and causes duplicate pairs to be rejected on add.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqExpType}, true))
                ' All six columns reject nulls. Codes are limited to 15 characters, the
                ' description to 350 and KeyInBy to 50. KeyInDate is required but has no length
                ' limit because it is a Date.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqExpType.AllowDBNull = false
                Me.columnqExpType.MaxLength = 15
                Me.columnqPayeeCode.AllowDBNull = false
                Me.columnqPayeeCode.MaxLength = 15
                Me.columnPVExpTypeDesc.AllowDBNull = false
                Me.columnPVExpTypeDesc.MaxLength = 350
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewaaDORDAVIOExpFundPayeeTaggingCalsavoRow() As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' The returned row is detached until it is passed to
                ' AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow routes through this override, so every row the table creates is the typed
                ' class. The casts in NewaaDORDAVIOExpFundPayeeTaggingCalsavoRow and in the Add
                ' overload rely on this.
                Return New aaDORDAVIOExpFundPayeeTaggingCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so that row arrays it builds use
                ' that type.
                Return GetType(aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event fires before the
                ' typed one. The cast of e.Row holds because NewRowFromBuilder only ever creates
                ' the typed row class.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanged(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the new values are committed, so a handler that throws
                ' here stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanging(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After deletion the row's current values can no longer be read through the normal
                ' accessors, so handlers of the typed Deleted event should not rely on them.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleted(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row is still intact, so this is the place to inspect
                ' its values before removal.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleting(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal row As aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                ' Rows.Remove detaches the row instead of marking it deleted, so no pending delete
                ' is kept for a later update. Use the row's Delete method when the removal must be
                ' recorded.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table as a sequence of two wildcards
                ' plus two fixed attributes, and the DataSet schema itself is registered in the
                ' caller's schema set.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero to unlimited elements from the XML Schema
                ' namespace, validated laxly, so an inline schema may or may not be present.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one diffgram element. MaxOccurs keeps its
                ' default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader match the XML to
                ' this DataSet namespace and to this exact table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The set may already contain schemas for this target namespace, so a duplicate is
                ' added only when none of them matches byte for byte.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is written
                        ' into s2 after truncating it to zero length, so no bytes from an earlier
                        ' candidate remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan whenever sizes differ.
                            ' Both streams are rewound before the scan because writing left them
                            ' at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body. It advances both streams one byte at a
                                ' time and stops at the end of s1 or at the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and nothing is added to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no registered copy is
                ' identical. The DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpEInvoiceHstDataTable
            Inherits TypedTableBase(Of TmpEInvoiceHstRow)
            
            ''' <summary>
            ''' Each column field below is assigned when the public constructor runs InitClass, or
            ''' by InitVars after deserialization, and the read-only Column properties return them
            ''' directly.
            ''' </summary>
            Private columnqEInvoiceID As DataColumn
            
            Private columnSupplierName As DataColumn
            
            Private columnBuyerName As DataColumn
            
            Private columnSupplierTIN As DataColumn
            
            Private columnSupplierIDType As DataColumn
            
            Private columnSupplierIC As DataColumn
            
            Private columnSupplierSSTNo As DataColumn
            
            Private columnSupplierTourismTaxNo As DataColumn
            
            Private columnSupplierEmail As DataColumn
            
            Private columnSupplierMSICCode As DataColumn
            
            Private columnSupplierActivity As DataColumn
            
            Private columnBuyerTIN As DataColumn
            
            Private columnBuyerIDType As DataColumn
            
            Private columnBuyerIC As DataColumn
            
            Private columnBuyerSSTNo As DataColumn
            
            Private columnBuyerEmail As DataColumn
            
            Private columnSupplierAddress As DataColumn
            
            Private columnSupplierAddress1 As DataColumn
            
            Private columnSupplierAddress2 As DataColumn
            
            Private columnSupplierPostalCode As DataColumn
            
            Private columnSupplierCity As DataColumn
            
            Private columnSupplierState As DataColumn
            
            Private columnSupplierCountry As DataColumn
            
            Private columnBuyerAddress As DataColumn
            
            Private columnBuyerAddress1 As DataColumn
            
            Private columnBuyerAddress2 As DataColumn
            
            Private columnBuyerPostalCode As DataColumn
            
            Private columnBuyerCity As DataColumn
            
            Private columnBuyerState As DataColumn
            
            Private columnBuyerCountry As DataColumn
            
            Private columnSupplierContactNo As DataColumn
            
            Private columnBuyerContactNo As DataColumn
            
            Private columnEInvoiceVersion As DataColumn
            
            Private columnEInvoiceType As DataColumn
            
            Private columnEInvoiceCode As DataColumn
            
            Private columnOriEInvoiceRefNo As DataColumn
            
            ''' <summary>
            ''' E-invoice date and time are held as separate columns, so code that needs a single
            ''' timestamp has to combine them itself.
            ''' </summary>
            Private columnEInvoiceDate As DataColumn
            
            Private columnEInvoiceTime As DataColumn
            
            Private columnValidationDate As DataColumn
            
            Private columnSupplierDigitalSignature As DataColumn
            
            Private columnCurrencyCode As DataColumn
            
            Private columnExchangeRate As DataColumn
            
            Private columnFrequencyOfBilling As DataColumn
            
            Private columnBillingPeriod As DataColumn
            
            Private columnIRBMNo As DataColumn
            
            Private columnClassification As DataColumn
            
            Private columnDescriptionOfProduct As DataColumn
            
            Private columnUnitPrice As DataColumn
            
            Private columnTaxType As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnTaxAmount As DataColumn
            
            Private columnTaxCurrenyCode As DataColumn
            
            Private columnDetailsOfTaxExemption As DataColumn
            
            Private columnAmountExemptedFromTax As DataColumn
            
            Private columnSubTotal As DataColumn
            
            Private columnTotalExcludeTax As DataColumn
            
            Private columnTotalIncludeTax As DataColumn
            
            Private columnTotalNetAmt As DataColumn
            
            Private columnTotalPayableAmt As DataColumn
            
            Private columnRoundingAmt As DataColumn
            
            Private columnTotalTaxAmtPerTaxType As DataColumn
            
            Private columnQuantity As DataColumn
            
            Private columnMeasurement As DataColumn
            
            Private columnDiscountRate As DataColumn
            
            Private columnDiscountAmount As DataColumn
            
            Private columnFeeChargeRate As DataColumn
            
            Private columnFeeChargeAmt As DataColumn
            
            Private columnPaymentMode As DataColumn
            
            Private columnSupplierBankAccountNo As DataColumn
            
            Private columnBuyerBankAccountNo As DataColumn
            
            Private columnPaymentTerms As DataColumn
            
            Private columnPaymentAmount As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnPaymentReferenceNo As DataColumn
            
            Private columnBillReferenceNumber As DataColumn
            
            ''' <summary>
            ''' Kept alongside the currency code and exchange rate columns, so each record carries
            ''' both its original-currency and MYR figures.
            ''' </summary>
            Private columnMYRAmount As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnReturnMsg As DataColumn
            
            Private columnErrorNo As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnClassCode As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnBillingStart As DataColumn
            
            Private columnBillingEnd As DataColumn
            
            Private columnSourceSystem As DataColumn
            
            Private columnEntityCode As DataColumn
            
            Private columnBranchCode As DataColumn
            
            Private columnProductCode As DataColumn
            
            Private columnTrnCode As DataColumn
            
            Private columnUserID As DataColumn
            
            Private columnEInvoiceFlag As DataColumn
            
            Private columnDefaultNo As DataColumn
            
            Private columnDefaultDt As DataColumn
            
            Private columnDefaultAmt As DataColumn
            
            Private columnDefaultNo2 As DataColumn
            
            Private columnDefaultDt2 As DataColumn
            
            Private columnDefaultAmt2 As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass so that the columns and constraints belong to
                ' the named table. BeginInit and EndInit bracket the setup so that schema changes
                ' are applied together when EndInit runs.
                MyBase.New
                Me.TableName = "TmpEInvoiceHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value. Values inherited from the DataSet are therefore
                ' not pinned on the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name rather than by object identity. A table
                ' whose culture name matches its DataSet's keeps the inherited locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds the columns from the serialized state. InitVars
                ' then binds the fields to them by name, and InitClass is not called, so columns
                ' are not added a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEInvoiceIDColumn() As DataColumn
                Get
                    Return Me.columnqEInvoiceID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SupplierNameColumn() As DataColumn
                Get
                    Return Me.columnSupplierName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BuyerNameColumn() As DataColumn
                Get
                    Return Me.columnBuyerName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SupplierTINColumn() As DataColumn
                Get
                    ' Returns the column that holds the supplier's tax identification number, to
                    ' be used when building filters or bindings against this table by column
                    ' object rather than by name.
                    Return Me.columnSupplierTIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SupplierIDTypeColumn() As DataColumn
                Get
                    Return Me.columnSupplierIDType
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
