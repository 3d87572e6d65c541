' Extends a typed DataSet with two nested, strongly typed tables. The first table turns base
' row-deletion notifications into its own typed events, and it supplies an XML schema type for
' serializers. The second table declares one private DataColumn field per invoice column and
' exposes each through a read-only property. It also declares its typed row events and offers
' three constructors: a standalone one, one that copies settings from another table, and one for
' deserialization. Option Strict Off allows late binding and implicit narrowing conversions
' anywhere in the file, so type errors in edits may only show up at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class TmpEInvoiceHstDataTable
            Inherits TypedTableBase(Of TmpEInvoiceHstRow)
            
            ''' <summary>
            ''' Runs after the base table has removed or marked a row as deleted. It forwards the
            ''' change to subscribers of the typed TmpEInvoiceHstRowDeleted event, so they receive
            ''' the row already cast to its typed class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so that handlers on the untyped DataTable.RowDeleted
                ' event run before the typed event is raised. Moving it below would reverse that
                ' order.
                MyBase.OnRowDeleted(e)
                ' In Visual Basic, TmpEInvoiceHstRowDeletedEvent is the hidden delegate field
                ' behind the event. A Nothing value means no handler is attached, so the event
                ' argument object is not built at all.
                If (Not (Me.TmpEInvoiceHstRowDeletedEvent) Is Nothing) Then
                    ' The CType cast throws InvalidCastException if a row of another class ever
                    ' reaches this table. e.Action is passed through unchanged, so handlers can
                    ' tell which change triggered the deletion.
                    RaiseEvent TmpEInvoiceHstRowDeleted(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Mirrors OnRowDeleted but runs before the deletion takes effect. Handlers of the
            ''' typed Deleting event can therefore still read the row's current values, and an
            ''' exception thrown there propagates out of the delete call.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Untyped RowDeleting handlers run first, and only then is the typed event raised,
                ' matching the order used in OnRowDeleted.
                MyBase.OnRowDeleting(e)
                ' Same hidden-field test as in OnRowDeleted. The typed event argument is created
                ' only when at least one handler is attached.
                If (Not (Me.TmpEInvoiceHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TmpEInvoiceHstRowDeleting(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row through the table's row collection, as a convenience so callers keep
            ''' the typed row type. The removal fires the deleting and deleted notifications handled
            ''' above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTmpEInvoiceHstRow(ByVal row As TmpEInvoiceHstRow)
                ' DataRowCollection.Remove deletes the row and accepts that change at once, so the
                ' row becomes detached. No pending deletion is left for a later data adapter
                ' update to send; callers who need one should call Delete on the row instead.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named in an XmlSchemaProvider attribute, this supplies the schema type for the table
            ''' when it is serialized as XML. It returns a complex type that allows arbitrary schema
            ''' content and a diffgram, and it makes sure the owning DataSet's schema is present in
            ''' the supplied set xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' type is the result. It is built fully before the schema-set check below, because
                ' both return paths hand back this same object.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its Namespace and serializable
                ' schema. Every call therefore pays for constructing the whole DataSet.
                Dim ds As DsProGenGST = New DsProGenGST()
                ' The first wildcard admits elements from the XML Schema namespace, letting an
                ' inline schema precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the inline schema optional.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates matching elements when a schema for them is known and
                ' skips them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits the diffgram element that carries the table's rows
                ' and their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required, unlike the optional inline
                ' schema. MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the DataSet's namespace, which lets a reader
                ' match the XML to the right dataset schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' tableTypeName is fixed to the literal type name. Renaming the class without
                ' updating this string would leave the schema naming the old type.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpEInvoiceHstDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are added, so the particle
                ' holds them in that order: schema first, then diffgram.
                type.Particle = sequence
                ' dsSchema is the schema of the whole DataSet. It is added to xs below unless an
                ' equivalent schema is already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing for this target namespace, the byte comparison is skipped
                ' and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' The two memory streams hold the serialized forms of the new schema (s1) and
                    ' of each existing candidate (s2) for comparison. The Finally block closes
                    ' both on every exit path, including the early Return.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is written once, before the loop, because it is compared
                        ' against every candidate.
                        dsSchema.Write(s1)
                        ' Only schemas registered under this same target namespace are candidates.
                        ' The non-generic enumerator yields Object, hence the CType cast below.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so that each candidate is written from the
                            ' start and does not append to the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be equal, so the byte loop runs
                            ' only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                ' Both positions are rewound because writing left them at the end
                                ' of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per step. It stops at
                                ' the end of s1 or at the first step where the two bytes differ,
                                ' and the loop body is empty because the reads themselves advance
                                ' the streams.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. In that case the
                                ' existing schema is kept and type is returned without adding
                                ' dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Nothing checks are defensive, since both streams are assigned before
                        ' the Try begins.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no candidate matched, or when the namespace was absent from
                ' the set. XmlSchemaSet.Add can throw if the set already holds conflicting
                ' definitions.
                xs.Add(dsSchema)
                ' Both return paths yield the same complex type. Only whether dsSchema was added
                ' to xs differs between them.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenerateEInvoiceDataTable
            Inherits TypedTableBase(Of sp_GenerateEInvoiceRow)
            
            ''' <summary>
            ''' Column handle for qEInvoiceID. Like every private DataColumn field below, it is
            ''' exposed only through its read-only ...Column property, so callers can index rows or
            ''' build expressions without looking columns up by name.
            ''' </summary>
            Private columnqEInvoiceID As DataColumn
            
            ''' <summary>
            ''' Supplier and buyer identity columns start here. Each supplier field has a matching
            ''' buyer field, and each pair is exposed through a matching pair of properties.
            ''' </summary>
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
            
            ''' <summary>
            ''' Address columns. Supplier and buyer each have a main address plus Address1 and
            ''' Address2 fields, then postal code, city, state and country.
            ''' </summary>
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
            
            ''' <summary>
            ''' These columns describe the invoice document itself: version, type and code, the
            ''' referenced original, date, time and validation date.
            ''' </summary>
            Private columnEInvoiceVersion As DataColumn
            
            Private columnEInvoiceType As DataColumn
            
            Private columnEInvoiceCode As DataColumn
            
            Private columnOriEInvoiceRefNo As DataColumn
            
            Private columnEInvoiceDate As DataColumn
            
            Private columnEInvoiceTime As DataColumn
            
            Private columnValidationDate As DataColumn
            
            Private columnSupplierDigitalSignature As DataColumn
            
            ''' <summary>
            ''' Currency, exchange rate, billing and IRBMNo columns. The field names are used as
            ''' they stand and are not reinterpreted here.
            ''' </summary>
            Private columnCurrencyCode As DataColumn
            
            Private columnExchangeRate As DataColumn
            
            Private columnFrequencyOfBilling As DataColumn
            
            Private columnBillingPeriod As DataColumn
            
            Private columnIRBMNo As DataColumn
            
            Private columnClassification As DataColumn
            
            Private columnDescriptionOfProduct As DataColumn
            
            ''' <summary>
            ''' Line amounts and tax columns. TaxCurrenyCode keeps its spelling, and renaming it
            ''' would also rename its public property.
            ''' </summary>
            Private columnUnitPrice As DataColumn
            
            Private columnTaxType As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnTaxAmount As DataColumn
            
            Private columnTaxCurrenyCode As DataColumn
            
            Private columnDetailsOfTaxExemption As DataColumn
            
            Private columnAmountExemptedFromTax As DataColumn
            
            Private columnSubTotal As DataColumn
            
            ''' <summary>
            ''' Totals, rounding and the per-tax-type amount. The properties for these fields are
            ''' not part of this file.
            ''' </summary>
            Private columnTotalExcludeTax As DataColumn
            
            Private columnTotalIncludeTax As DataColumn
            
            Private columnTotalNetAmt As DataColumn
            
            Private columnTotalPayableAmt As DataColumn
            
            Private columnRoundingAmt As DataColumn
            
            Private columnTotalTaxAmtPerTaxType As DataColumn
            
            ''' <summary>
            ''' Quantity, discount, fee and payment columns follow, including bank account numbers
            ''' for both parties.
            ''' </summary>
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
            
            ''' <summary>
            ''' Company, class, GL and fund code columns, followed by the billing start and end.
            ''' </summary>
            Private columnqCompanyID As DataColumn
            
            Private columnClassCode As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnBillingStart As DataColumn
            
            Private columnBillingEnd As DataColumn
            
            ''' <summary>
            ''' Status, ReturnMsg and ErrorNo carry the outcome reported for each row, alongside
            ''' source system, entity, branch and flag columns.
            ''' </summary>
            Private columnStatus As DataColumn
            
            Private columnReturnMsg As DataColumn
            
            Private columnErrorNo As DataColumn
            
            Private columnSourceSystem As DataColumn
            
            Private columnEntityCode As DataColumn
            
            Private columnBranchCode As DataColumn
            
            Private columnEInvoiceFlag As DataColumn
            
            Private columnProductCode As DataColumn
            
            Private columnTrnCode As DataColumn
            
            Private columnUserID As DataColumn
            
            ''' <summary>
            ''' DefaultNo, DefaultDt and DefaultAmt come in numbered variants. The numbering is not
            ''' contiguous: the fields are DefaultNo, DefaultNo1 through DefaultNo6, but only Dt,
            ''' Dt2, Amt and Amt2.
            ''' </summary>
            Private columnDefaultNo As DataColumn
            
            Private columnDefaultDt As DataColumn
            
            Private columnDefaultAmt As DataColumn
            
            Private columnDefaultNo2 As DataColumn
            
            Private columnDefaultDt2 As DataColumn
            
            Private columnDefaultAmt2 As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnDefaultNo1 As DataColumn
            
            Private columnDefaultNo3 As DataColumn
            
            Private columnDefaultNo4 As DataColumn
            
            Private columnDefaultNo5 As DataColumn
            
            Private columnDefaultNo6 As DataColumn
            
            ''' <summary>
            ''' Second copies of several earlier columns (type, bank accounts, code, original
            ''' reference, buyer city, state and country) are kept as separate fields with a
            ''' trailing 2.
            ''' </summary>
            Private columnEInvoiceType2 As DataColumn
            
            Private columnBuyerBankAccountNo2 As DataColumn
            
            Private columnSupplierBankAccountNo2 As DataColumn
            
            Private columnEInvoiceCode2 As DataColumn
            
            Private columnOriEInvoiceRefNo2 As DataColumn
            
            Private columnBuyerCity2 As DataColumn
            
            Private columnBuyerState2 As DataColumn
            
            Private columnBuyerCountry2 As DataColumn
            
            ''' <summary>
            ''' Builds a standalone table named sp_GenerateEInvoice. The order matters: the table
            ''' name is set first, and InitClass then runs inside a BeginInit/EndInit bracket.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The TableName set here is the name used when the table is added to a DataSet, so
                ' changing it changes the name used to look the table up.
                Me.TableName = "sp_GenerateEInvoice"
                ' BeginInit defers parts of the table's setup until EndInit, so InitClass can
                ' define the table's contents without intermediate validation. EndInit must
                ' follow, or the table stays in its initializing state.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table that adopts the settings of an existing table, for use
            ''' inside the assembly. The source table must belong to a DataSet, because
            ''' table.DataSet is read without a Nothing check and a detached table would raise
            ''' NullReferenceException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Only settings are copied here, not columns or rows.
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source overrides its DataSet's value.
                ' Otherwise this table keeps following whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString culture names. For example, "en-US"
                ' against "en-US" copies nothing, while "ms-MY" against "en-US" copies the
                ' source's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is set explicitly only when it differs from
                ' the DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because the code compares
                ' neither of them with the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the columns and
            ''' rows from info, and InitVars then runs afterwards.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars must follow the base call, because the columns exist only once the base
                ' constructor has deserialized them.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Read-only accessor. It returns the field as it stands, so the value is Nothing until
            ''' the field has been set up.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEInvoiceIDColumn() As DataColumn
                Get
                    Return Me.columnqEInvoiceID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierNameColumn() As DataColumn
                Get
                    ' Each property from here to SubTotalColumn repeats this pattern: it returns
                    ' its backing field without a lookup by name, so the cost is constant and a
                    ' renamed database column does not break callers.
                    Return Me.columnSupplierName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerNameColumn() As DataColumn
                Get
                    Return Me.columnBuyerName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierTINColumn() As DataColumn
                Get
                    Return Me.columnSupplierTIN
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierIDTypeColumn() As DataColumn
                Get
                    Return Me.columnSupplierIDType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierICColumn() As DataColumn
                Get
                    Return Me.columnSupplierIC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierSSTNoColumn() As DataColumn
                Get
                    Return Me.columnSupplierSSTNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierTourismTaxNoColumn() As DataColumn
                Get
                    Return Me.columnSupplierTourismTaxNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierEmailColumn() As DataColumn
                Get
                    Return Me.columnSupplierEmail
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierMSICCodeColumn() As DataColumn
                Get
                    Return Me.columnSupplierMSICCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierActivityColumn() As DataColumn
                Get
                    Return Me.columnSupplierActivity
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerTINColumn() As DataColumn
                Get
                    Return Me.columnBuyerTIN
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerIDTypeColumn() As DataColumn
                Get
                    Return Me.columnBuyerIDType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerICColumn() As DataColumn
                Get
                    Return Me.columnBuyerIC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerSSTNoColumn() As DataColumn
                Get
                    Return Me.columnBuyerSSTNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerEmailColumn() As DataColumn
                Get
                    Return Me.columnBuyerEmail
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddressColumn() As DataColumn
                Get
                    ' Three supplier address properties precede postal code and city. Callers that
                    ' assemble a full address must combine SupplierAddress, SupplierAddress1 and
                    ' SupplierAddress2 themselves.
                    Return Me.columnSupplierAddress
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddress1Column() As DataColumn
                Get
                    Return Me.columnSupplierAddress1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddress2Column() As DataColumn
                Get
                    Return Me.columnSupplierAddress2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierPostalCodeColumn() As DataColumn
                Get
                    Return Me.columnSupplierPostalCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierCityColumn() As DataColumn
                Get
                    Return Me.columnSupplierCity
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierStateColumn() As DataColumn
                Get
                    Return Me.columnSupplierState
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierCountryColumn() As DataColumn
                Get
                    Return Me.columnSupplierCountry
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddressColumn() As DataColumn
                Get
                    Return Me.columnBuyerAddress
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddress1Column() As DataColumn
                Get
                    Return Me.columnBuyerAddress1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddress2Column() As DataColumn
                Get
                    Return Me.columnBuyerAddress2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerPostalCodeColumn() As DataColumn
                Get
                    Return Me.columnBuyerPostalCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCityColumn() As DataColumn
                Get
                    Return Me.columnBuyerCity
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerStateColumn() As DataColumn
                Get
                    Return Me.columnBuyerState
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCountryColumn() As DataColumn
                Get
                    Return Me.columnBuyerCountry
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierContactNoColumn() As DataColumn
                Get
                    Return Me.columnSupplierContactNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerContactNoColumn() As DataColumn
                Get
                    Return Me.columnBuyerContactNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceVersionColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceVersion
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceTypeColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceCodeColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriEInvoiceRefNoColumn() As DataColumn
                Get
                    Return Me.columnOriEInvoiceRefNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceDateColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceTimeColumn() As DataColumn
                Get
                    Return Me.columnEInvoiceTime
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidationDateColumn() As DataColumn
                Get
                    Return Me.columnValidationDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierDigitalSignatureColumn() As DataColumn
                Get
                    ' The supplier digital signature column is exposed like every other column.
                    ' This property only returns the column; it does not read, check or transform
                    ' any signature value.
                    Return Me.columnSupplierDigitalSignature
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeRateColumn() As DataColumn
                Get
                    Return Me.columnExchangeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyOfBillingColumn() As DataColumn
                Get
                    Return Me.columnFrequencyOfBilling
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BillingPeriodColumn() As DataColumn
                Get
                    Return Me.columnBillingPeriod
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IRBMNoColumn() As DataColumn
                Get
                    Return Me.columnIRBMNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassificationColumn() As DataColumn
                Get
                    Return Me.columnClassification
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionOfProductColumn() As DataColumn
                Get
                    Return Me.columnDescriptionOfProduct
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPriceColumn() As DataColumn
                Get
                    Return Me.columnUnitPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxTypeColumn() As DataColumn
                Get
                    Return Me.columnTaxType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAmountColumn() As DataColumn
                Get
                    Return Me.columnTaxAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes TaxCurrenyCode with the field's spelling. Callers bind to this exact name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCurrenyCodeColumn() As DataColumn
                Get
                    Return Me.columnTaxCurrenyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DetailsOfTaxExemptionColumn() As DataColumn
                Get
                    Return Me.columnDetailsOfTaxExemption
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountExemptedFromTaxColumn() As DataColumn
                Get
                    Return Me.columnAmountExemptedFromTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubTotalColumn() As DataColumn
                Get
                    ' SubTotalColumn is the last column accessor declared in this part of the
                    ' class.
                    Return Me.columnSubTotal
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the table's RowChanging event. Visual Basic backs it with a
            ''' hidden sp_GenerateEInvoiceRowChangingEvent field, which can be tested for Nothing in
            ''' the same way as the TmpEInvoiceHst events above.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateEInvoiceRowChanging As sp_GenerateEInvoiceRowChangeEventHandler
            
            ''' <summary>
            ''' Raised for row changes after they have taken effect. It shares one handler delegate
            ''' type with the other three row events.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateEInvoiceRowChanged As sp_GenerateEInvoiceRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for subscribers who need to see a row before it is deleted. It follows the
            ''' same before-and-after pairing as RowDeleted below.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateEInvoiceRowDeleting As sp_GenerateEInvoiceRowChangeEventHandler
            
            ''' <summary>
            ''' Typed notification after a row deletion. Handlers attached here see the row cast to
            ''' sp_GenerateEInvoiceRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateEInvoiceRowDeleted As sp_GenerateEInvoiceRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
