' Defines two typed tables nested inside the DsProGenGST DataSet, which layer typed rows, typed
' columns and typed row events over ordinary DataTable behaviour. The e-invoice table has the base
' table build its own row class, re-raises each base row notification as a typed event once the
' base has handled it, and supplies an XML schema for serialization. That schema method also adds
' the whole DataSet schema to the caller's schema set, unless a byte-identical copy is already
' there. The credit-note table keeps one DataColumn field per column, sets table-level state in
' its constructors, and hands the fields out through read-only properties. Option Strict Off
' permits implicit narrowing conversions in this file, such as the untyped enumerator values used
' in the schema method.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateEInvoiceDataTable
            Inherits TypedTableBase(Of sp_GenerateEInvoiceRow)
            
            ''' <summary>
            ''' NewRow gets its row from NewRowFromBuilder below, which builds a
            ''' sp_GenerateEInvoiceRow, so this cast matches the object actually created. The
            ''' returned row is detached: it has the table's columns and defaults but is not in Rows
            ''' until a caller adds it. Like the other members here, it is marked
            ''' DebuggerNonUserCode, so with Just My Code on the debugger steps over it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateEInvoiceRow() As sp_GenerateEInvoiceRow
                Return CType(Me.NewRow,sp_GenerateEInvoiceRow)
            End Function
            
            ''' <summary>
            ''' Overrides the base factory so that each row this table constructs is the typed row
            ''' class, whether it comes from NewRow, loading or merging. The builder is opaque and
            ''' is only passed on to the row's constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The row constructor receives the builder unchanged; rows cannot be built with
                ' New outside this path.
                Return New sp_GenerateEInvoiceRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which asks for it whenever it needs
            ''' to know the row type this table holds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenerateEInvoiceRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so the untyped RowChanged event and the table's own
            ''' handling run before the typed event. Reversing the order would let typed handlers
            ''' see the change before plain DataTable subscribers do.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic each event has a hidden backing field named after the event plus
                ' Event. Testing it here avoids allocating the wrapper arguments when nobody has
                ' subscribed. The cast of e.Row holds because NewRowFromBuilder makes every row of
                ' this table a sp_GenerateEInvoiceRow.
                If (Not (Me.sp_GenerateEInvoiceRowChangedEvent) Is Nothing) Then
                    ' The typed arguments carry the same row and the same DataRowAction that the
                    ' base notification reported, so handlers can branch on Add, Change, Commit
                    ' and similar actions.
                    RaiseEvent sp_GenerateEInvoiceRowChanged(Me, New sp_GenerateEInvoiceRowChangeEvent(CType(e.Row,sp_GenerateEInvoiceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses the same pattern as OnRowChanged, but runs before the proposed change is
            ''' applied, so typed handlers see the row before it is updated.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' This tests the hidden backing field of the Changing event, not the Changed
                ' event. The two have separate subscriber lists.
                If (Not (Me.sp_GenerateEInvoiceRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateEInvoiceRowChanging(Me, New sp_GenerateEInvoiceRowChangeEvent(CType(e.Row,sp_GenerateEInvoiceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the row has been marked deleted. Reading a deleted row's current values
            ''' throws, so typed handlers must ask for the Original version of a column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The wrapper is built only when a typed Deleted handler exists. The row is still
                ' the typed class even though its state is Deleted.
                If (Not (Me.sp_GenerateEInvoiceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateEInvoiceRowDeleted(Me, New sp_GenerateEInvoiceRowChangeEvent(CType(e.Row,sp_GenerateEInvoiceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so typed handlers can still read the row's
            ''' current values here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Uses the same subscriber test as the other overrides, against the Deleting
                ' event's own backing field.
                If (Not (Me.sp_GenerateEInvoiceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateEInvoiceRowDeleting(Me, New sp_GenerateEInvoiceRowChangeEvent(CType(e.Row,sp_GenerateEInvoiceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, which matches calling
            ''' Delete and then AcceptChanges on that row. No pending deletion is left behind for a
            ''' data adapter to send, so use Delete on the row when the removal has to reach the
            ''' data source.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateEInvoiceRow(ByVal row As sp_GenerateEInvoiceRow)
                ' The row must belong to this table's Rows for the removal to apply.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the XML schema provider. It returns a complex type describing this table's
            ''' element, and it makes sure the full DataSet schema is present in xs. The complex
            ''' type is built fresh on each call; only the registration step depends on what xs
            ''' already holds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProGenGST is created only to read its namespace and its serializable
                ' schema. No data is loaded into it.
                Dim ds As DsProGenGST = New DsProGenGST()
                ' The first wildcard allows any number of elements, from zero to unbounded, in the
                ' XML Schema namespace. Decimal.MaxValue is the unbounded value, and lax
                ' processing validates them only where a declaration is known. This lets an inline
                ' schema come before the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard keeps the default MaxOccurs of one, so with MinOccurs 1 the
                ' data must be exactly one element in the diffgram namespace, placed after any
                ' schema elements.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes let a reader identify the table. namespace is pinned to the
                ' DataSet's namespace and tableTypeName to this table class, so an instance that
                ' carries another value fails validation.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenerateEInvoiceDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence becomes the content model only after both wildcards are in it, and
                ' their order in Items sets the element order: schema elements first, then the
                ' diffgram.
                type.Particle = sequence
                ' The DataSet schema is taken from the throwaway instance above. Its target
                ' namespace is the key used to look for copies already registered in xs.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is
                ' serialized and compared byte for byte with the DataSet schema. An identical copy
                ' ends the method without adding a duplicate. If no copy matches, execution falls
                ' through to xs.Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written into s1 once and reused for every
                        ' candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes left by a
                            ' longer earlier candidate cannot remain and distort its length or
                            ' content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different sizes cannot be identical, so the byte scan
                            ' runs only on equal lengths. For example, an 800-byte DataSet schema
                            ' and a 795-byte candidate are skipped at once.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left each positioned at
                                ' its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream while s1 still has
                                ' bytes left. For example, two 800-byte streams that first differ
                                ' at byte 300 stop there: reading that byte moves s1 to position
                                ' 300, the comparison fails, and the check below sees 300, not
                                ' 800, so the next candidate is tried. Fully equal streams run
                                ' until the position reaches 800.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed on this path too.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether a match is found, the candidates run
                        ' out, or a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or no byte-identical one. The
                ' DataSet schema is added, and the same complex type is returned as on the
                ' early-return path.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn object for one column of this table, so
            ''' accessors and row code reach the column by reference rather than looking it up by
            ''' name in Columns. A field stays Nothing until it is assigned, and its property then
            ''' returns Nothing too.
            ''' </summary>
            Private columnqEInvoiceID As Global.System.Data.DataColumn
            
            Private columnSupplierName As Global.System.Data.DataColumn
            
            Private columnBuyerName As Global.System.Data.DataColumn
            
            Private columnSupplierTIN As Global.System.Data.DataColumn
            
            Private columnSupplierIDType As Global.System.Data.DataColumn
            
            Private columnSupplierIC As Global.System.Data.DataColumn
            
            Private columnSupplierSSTNo As Global.System.Data.DataColumn
            
            Private columnSupplierTourismTaxNo As Global.System.Data.DataColumn
            
            Private columnSupplierEmail As Global.System.Data.DataColumn
            
            Private columnSupplierMSICCode As Global.System.Data.DataColumn
            
            Private columnSupplierActivity As Global.System.Data.DataColumn
            
            Private columnBuyerTIN As Global.System.Data.DataColumn
            
            Private columnBuyerIDType As Global.System.Data.DataColumn
            
            Private columnBuyerIC As Global.System.Data.DataColumn
            
            Private columnBuyerSSTNo As Global.System.Data.DataColumn
            
            Private columnBuyerEmail As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SupplierAddress, SupplierAddress1 and SupplierAddress2 are three independent
            ''' columns. Nothing in this class combines them or copies values between them.
            ''' </summary>
            Private columnSupplierAddress As Global.System.Data.DataColumn
            
            Private columnSupplierAddress1 As Global.System.Data.DataColumn
            
            Private columnSupplierAddress2 As Global.System.Data.DataColumn
            
            Private columnSupplierPostalCode As Global.System.Data.DataColumn
            
            Private columnSupplierCity As Global.System.Data.DataColumn
            
            Private columnSupplierState As Global.System.Data.DataColumn
            
            Private columnSupplierCountry As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The buyer address columns follow the same split as the supplier ones: separate
            ''' columns with no linkage between them in this class.
            ''' </summary>
            Private columnBuyerAddress As Global.System.Data.DataColumn
            
            Private columnBuyerAddress1 As Global.System.Data.DataColumn
            
            Private columnBuyerAddress2 As Global.System.Data.DataColumn
            
            Private columnBuyerPostalCode As Global.System.Data.DataColumn
            
            Private columnBuyerCity As Global.System.Data.DataColumn
            
            Private columnBuyerState As Global.System.Data.DataColumn
            
            Private columnBuyerCountry As Global.System.Data.DataColumn
            
            Private columnSupplierContactNo As Global.System.Data.DataColumn
            
            Private columnBuyerContactNo As Global.System.Data.DataColumn
            
            Private columnEInvoiceVersion As Global.System.Data.DataColumn
            
            Private columnEInvoiceType As Global.System.Data.DataColumn
            
            Private columnEInvoiceCode As Global.System.Data.DataColumn
            
            Private columnOriEInvoiceRefNo As Global.System.Data.DataColumn
            
            Private columnEInvoiceDate As Global.System.Data.DataColumn
            
            Private columnEInvoiceTime As Global.System.Data.DataColumn
            
            Private columnValidationDate As Global.System.Data.DataColumn
            
            Private columnSupplierDigitalSignature As Global.System.Data.DataColumn
            
            Private columnCurrencyCode As Global.System.Data.DataColumn
            
            Private columnExchangeRate As Global.System.Data.DataColumn
            
            Private columnFrequencyOfBilling As Global.System.Data.DataColumn
            
            Private columnBillingPeriod As Global.System.Data.DataColumn
            
            Private columnIRBMNo As Global.System.Data.DataColumn
            
            Private columnClassification As Global.System.Data.DataColumn
            
            Private columnDescriptionOfProduct As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnitPrice, tax, total and amount columns are kept as separate DataColumns. No
            ''' expression or calculation between them is defined in the code here.
            ''' </summary>
            Private columnUnitPrice As Global.System.Data.DataColumn
            
            Private columnTaxType As Global.System.Data.DataColumn
            
            Private columnTaxRate As Global.System.Data.DataColumn
            
            Private columnTaxAmount As Global.System.Data.DataColumn
            
            Private columnTaxCurrenyCode As Global.System.Data.DataColumn
            
            Private columnDetailsOfTaxExemption As Global.System.Data.DataColumn
            
            Private columnAmountExemptedFromTax As Global.System.Data.DataColumn
            
            Private columnSubTotal As Global.System.Data.DataColumn
            
            Private columnTotalExcludeTax As Global.System.Data.DataColumn
            
            Private columnTotalIncludeTax As Global.System.Data.DataColumn
            
            Private columnTotalNetAmt As Global.System.Data.DataColumn
            
            Private columnTotalPayableAmt As Global.System.Data.DataColumn
            
            Private columnRoundingAmt As Global.System.Data.DataColumn
            
            Private columnTotalTaxAmtPerTaxType As Global.System.Data.DataColumn
            
            Private columnQuantity As Global.System.Data.DataColumn
            
            Private columnMeasurement As Global.System.Data.DataColumn
            
            Private columnDiscountRate As Global.System.Data.DataColumn
            
            Private columnDiscountAmount As Global.System.Data.DataColumn
            
            Private columnFeeChargeRate As Global.System.Data.DataColumn
            
            Private columnFeeChargeAmt As Global.System.Data.DataColumn
            
            Private columnPaymentMode As Global.System.Data.DataColumn
            
            Private columnSupplierBankAccountNo As Global.System.Data.DataColumn
            
            Private columnBuyerBankAccountNo As Global.System.Data.DataColumn
            
            Private columnPaymentTerms As Global.System.Data.DataColumn
            
            Private columnPaymentAmount As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnPaymentDate As Global.System.Data.DataColumn
            
            Private columnPaymentReferenceNo As Global.System.Data.DataColumn
            
            Private columnBillReferenceNumber As Global.System.Data.DataColumn
            
            Private columnMYRAmount As Global.System.Data.DataColumn
            
            Private columnqCompanyID As Global.System.Data.DataColumn
            
            Private columnClassCode As Global.System.Data.DataColumn
            
            Private columnGLCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnBillingStart As Global.System.Data.DataColumn
            
            Private columnBillingEnd As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnReturnMsg As Global.System.Data.DataColumn
            
            Private columnErrorNo As Global.System.Data.DataColumn
            
            Private columnSourceSystem As Global.System.Data.DataColumn
            
            Private columnEntityCode As Global.System.Data.DataColumn
            
            Private columnBranchCode As Global.System.Data.DataColumn
            
            Private columnEInvoiceFlag As Global.System.Data.DataColumn
            
            Private columnProductCode As Global.System.Data.DataColumn
            
            Private columnTrnCode As Global.System.Data.DataColumn
            
            Private columnUserID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each DefaultNo, DefaultDt and DefaultAmt field, with or without a numeric suffix, is
            ''' its own column. Writing one does not affect the others.
            ''' </summary>
            Private columnDefaultNo As Global.System.Data.DataColumn
            
            Private columnDefaultDt As Global.System.Data.DataColumn
            
            Private columnDefaultAmt As Global.System.Data.DataColumn
            
            Private columnDefaultNo2 As Global.System.Data.DataColumn
            
            Private columnDefaultDt2 As Global.System.Data.DataColumn
            
            Private columnDefaultAmt2 As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnDefaultNo1 As Global.System.Data.DataColumn
            
            Private columnDefaultNo3 As Global.System.Data.DataColumn
            
            Private columnDefaultNo4 As Global.System.Data.DataColumn
            
            Private columnDefaultNo5 As Global.System.Data.DataColumn
            
            Private columnDefaultNo6 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Fields ending in 2 are distinct columns from the same-named fields without the
            ''' suffix. A value stored in one is not reflected in the other.
            ''' </summary>
            Private columnEInvoiceType2 As Global.System.Data.DataColumn
            
            Private columnBuyerBankAccountNo2 As Global.System.Data.DataColumn
            
            Private columnSupplierBankAccountNo2 As Global.System.Data.DataColumn
            
            Private columnEInvoiceCode2 As Global.System.Data.DataColumn
            
            Private columnOriEInvoiceRefNo2 As Global.System.Data.DataColumn
            
            Private columnBuyerCity2 As Global.System.Data.DataColumn
            
            Private columnBuyerState2 As Global.System.Data.DataColumn
            
            Private columnBuyerCountry2 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before initialization starts. InitClass then runs between BeginInit
            ''' and EndInit as one initialization, which lets DataTable hold back its checks until
            ''' EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor runs first, so the table exists with default settings
                ' before its name is set.
                MyBase.New
                Me.TableName = "sp_GenerateCreditNote"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from that table's own DataSet, so
            ''' matching values are left to be inherited from whichever DataSet this table later
            ''' joins. table.DataSet must not be Nothing, because each comparison reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture-name string. For example, en-GB against en-GB
                ' counts as equal, so Locale is left to inheritance.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. No columns or rows are
                ' copied, and this constructor does not call InitClass.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' InitVars is called only after the base constructor has rebuilt the table's contents
            ''' from info. The private column fields are not part of that serialized data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its field as it is, with no lookup or copy. It is
            ''' Nothing until the field is assigned, and otherwise it is the same DataColumn object
            ''' the table uses. Row code can index a row with it, as in
            ''' row(table.qEInvoiceIDColumn).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEInvoiceIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEInvoiceID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierTINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierTIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierIDTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierIDType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierIC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierSSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierSSTNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierTourismTaxNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierTourismTaxNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierEmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierEmail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierMSICCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierMSICCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierActivityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierActivity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerTINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerTIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerIDTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerIDType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerICColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerIC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerSSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerSSTNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerEmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerEmail
                End Get
            End Property
            
            ''' <summary>
            ''' This returns only the SupplierAddress column. The numbered address columns have
            ''' their own properties below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddress1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierAddress1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierAddress2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierPostalCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierPostalCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierCityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierCity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierStateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierState
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierCountry
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddress1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerAddress1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerAddress2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerPostalCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerPostalCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerCity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerStateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerState
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerCountry
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierContactNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierContactNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerContactNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerContactNo
                End Get
            End Property
            
            ''' <summary>
            ''' The e-invoice header columns, from EInvoiceVersion onward, use the same accessor
            ''' pattern, with no validation of the values stored in them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceVersionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceVersion
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriEInvoiceRefNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriEInvoiceRefNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceTimeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceTime
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierDigitalSignatureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierDigitalSignature
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchangeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyOfBillingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequencyOfBilling
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BillingPeriodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBillingPeriod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IRBMNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIRBMNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassification
                End Get
            End Property
            
            ''' <summary>
            ''' Each event keeps its subscribers in a hidden backing field, such as
            ''' sp_GenerateCreditNoteRowChangingEvent. A subscriber check like the one in the
            ''' e-invoice table's overrides reads that field. Handlers use the typed
            ''' sp_GenerateCreditNoteRowChangeEventHandler delegate.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCreditNoteRowChanging As sp_GenerateCreditNoteRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCreditNoteRowChanged As sp_GenerateCreditNoteRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted events have their own subscriber lists, separate from the
            ''' Changing and Changed events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCreditNoteRowDeleting As sp_GenerateCreditNoteRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateCreditNoteRowDeleted As sp_GenerateCreditNoteRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
