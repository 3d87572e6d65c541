' Defines part of a strongly typed DataSet with two nested tables: one maps a fund code and
' expense type to a payee code, a description and key-in audit fields, and the other holds
' e-invoice history columns. The base DataTable creates every row through NewRowFromBuilder, so
' casts to the typed row class hold throughout. The value-based Add overload fills an ItemArray by
' position, so it depends on InitClass having added the columns in that same order. InitVars must
' rebind the column fields whenever a table is rebuilt by cloning or deserialization, because the
' typed accessors read those fields. GetTypedTableSchema supplies the XML schema for serialization
' and adds the DataSet schema to the caller's set only when no byte-identical schema is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            
            ''' <summary>
            ''' Each typed row event is raised from the matching On* override below, after the base
            ''' DataTable event has fired, and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanged As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleting As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleted As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal row As aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal qFundCode As String, ByVal parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoRow, ByVal parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo As aaDORDAVIOExpPayeeCalsavoRow, ByVal PVExpTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast always succeeds; the row
                ' stays detached until the Add call further down.
                Dim rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow As aaDORDAVIOExpFundPayeeTaggingCalsavoRow = CType(Me.NewRow,aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                ' Slots follow the column order qFundCode, qExpType, qPayeeCode, PVExpTypeDesc,
                ' KeyInDate, KeyInBy; the two Nothing slots are filled from the parent rows below.
                Dim columnValuesArray() As Object = New Object() {qFundCode, Nothing, Nothing, PVExpTypeDesc, KeyInDate, KeyInBy}
                ' qExpType is taken from column 0 of the payment type parent row; if no parent is
                ' passed, the slot stays Nothing and the column keeps its default DBNull, which
                ' AllowDBNull = false rejects when the row is added.
                If (Not (parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo) Is Nothing) Then
                    columnValuesArray(1) = parentaaDORDAVIOExpPaymentTypeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo(0)
                End If
                ' qPayeeCode is filled the same way from column 0 of the payee parent row; for
                ' example, fund "F1", a payment type row whose first column is "T1" and a payee
                ' row whose first column is "P1" give the array {"F1", "T1", "P1", desc, date,
                ' by}.
                If (Not (parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo) Is Nothing) Then
                    columnValuesArray(2) = parentaaDORDAVIOExpPayeeCalsavoRowByFK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo(0)
                End If
                ' Assigning the whole array sets every column in one step; a string longer than a
                ' column's MaxLength, or a value of the wrong type, throws at this point.
                rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked on Add, so a second row with the same qFundCode and
                ' qExpType raises a ConstraintException here and the row is not added.
                Me.Rows.Add(rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                Return rowaaDORDAVIOExpFundPayeeTaggingCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqExpType(ByVal qFundCode As String, ByVal qExpType As String) As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' Find only works because Constraint1 makes qFundCode and qExpType the primary
                ' key, and the key values must be passed in that order; Nothing is returned when
                ' no row matches.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qExpType}),aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base clone copies only the schema, into an instance made by CreateInstance;
                ' InitVars then rebinds the column fields to the copy's own columns, so its typed
                ' accessors do not read the source table's columns.
                Dim cln As aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a fresh table for Clone or Copy, which
                ' keeps the result castable to this typed table.
                Return New aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a renamed column leaves its field as Nothing
                ' and breaks every typed accessor that uses it.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqExpType = MyBase.Columns("qExpType")
                Me.columnqPayeeCode = MyBase.Columns("qPayeeCode")
                Me.columnPVExpTypeDesc = MyBase.Columns("PVExpTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order AddaaDORDAVIOExpFundPayeeTaggingCalsavoRow fills its
                ' values array.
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
                ' The final True makes this constraint the primary key on qFundCode and qExpType,
                ' which FindByqFundCodeqExpType relies on and which rejects duplicate pairs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqExpType}, true))
                ' Every column is required, so a row cannot be added while any value is still
                ' DBNull.
                Me.columnqFundCode.AllowDBNull = false
                ' The three key and code columns each accept at most 15 characters; longer strings
                ' are rejected when they are assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqExpType.AllowDBNull = false
                Me.columnqExpType.MaxLength = 15
                Me.columnqPayeeCode.AllowDBNull = false
                Me.columnqPayeeCode.MaxLength = 15
                Me.columnPVExpTypeDesc.AllowDBNull = false
                ' The description allows up to 350 characters and KeyInBy allows up to 50;
                ' KeyInDate has no length limit because it is a Date column.
                Me.columnPVExpTypeDesc.MaxLength = 350
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOExpFundPayeeTaggingCalsavoRow() As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                ' Returns a detached row with this table's schema; it must be filled and then
                ' passed to the row-based Add overload before it counts as part of the table.
                Return CType(Me.NewRow,aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow and row loading both reach this override, so every row in this table is
                ' an aaDORDAVIOExpFundPayeeTaggingCalsavoRow.
                Return New aaDORDAVIOExpFundPayeeTaggingCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, for example for
                ' Select results.
                Return GetType(aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged subscribers are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' Testing the backing event field skips building the typed event arguments when no
                ' handler is attached.
                If (Not (Me.aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row is safe only because NewRowFromBuilder is the sole source
                    ' of rows for this table.
                    RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanged(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanging(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The same order applies to deletes: base RowDeleted handlers run first, then the
                ' typed Deleted event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleted(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its values, before it is marked deleted
                ' or removed.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOExpFundPayeeTaggingCalsavoRowDeleting(Me, New aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpFundPayeeTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOExpFundPayeeTaggingCalsavoRow(ByVal row As aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
                ' Remove detaches the row outright instead of marking it Deleted, so no pending
                ' delete is kept for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The schema type built here is a sequence of two wildcard elements: schema
                ' content that may occur any number of times, and a DiffGram part that must occur
                ' at least once.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenGST instance supplies both the namespace value and the full
                ' DataSet schema used below.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of inline schema
                ' elements appear, and Lax processing validates them only when their schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is not set for the DiffGram wildcard, so it keeps the XmlSchemaAny
                ' default of one, making the DiffGram exactly one required element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so serialized data must name this DataSet's
                ' namespace and this table's type name.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The comparison below only runs when the caller's set already holds a schema for
                ' the same target namespace; otherwise the schema is added straight away.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and compared against each
                        ' existing schema in that namespace, which is rewritten into s2 every
                        ' time.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' schema from lingering and corrupting the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be identical, so the byte
                            ' loop only runs for equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1;
                                ' for two 1000-byte schemas that differ at the 500th byte, s1
                                ' stops before its end and that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already in the set and is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in the Finally block, which also runs on the
                        ' early Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no byte-identical schema is found, so the DataSet
                ' schema is added to the caller's set before the type is returned.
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
            ''' Each column field is bound by InitVars in the serialization constructor and exposed
            ''' unchanged by the matching read-only Column property.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set first, and InitClass runs between BeginInit and EndInit so
                ' the table's setup is handled as a single initialization.
                MyBase.New
                Me.TableName = "TmpEInvoiceHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Only the table name, prefix and capacity are copied from the source table; no
                ' columns or rows are taken from it.
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, since each setting is compared with
                ' its DataSet's value and copied only when it differs, so values that match are
                ' left to come from the owning DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEInvoiceIDColumn() As DataColumn
                Get
                    ' Returns Nothing until the column fields have been bound, and the same holds
                    ' for the other Column properties below.
                    Return Me.columnqEInvoiceID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierNameColumn() As DataColumn
                Get
                    Return Me.columnSupplierName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerNameColumn() As DataColumn
                Get
                    Return Me.columnBuyerName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierTINColumn() As DataColumn
                Get
                    Return Me.columnSupplierTIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierIDTypeColumn() As DataColumn
                Get
                    Return Me.columnSupplierIDType
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
