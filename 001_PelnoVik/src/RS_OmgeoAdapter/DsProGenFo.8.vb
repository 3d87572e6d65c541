' Declares two typed table classes nested in the DsProGenFo DataSet: the row-event, removal and
' XML-schema members of FoDORDAVIOUploadMapCalsavoDataTable, and the column fields, constructors,
' column accessors, events and add method of a second table of trade rows. In the first table,
' each row hook lets the base DataTable do its work first, then raises a matching typed event
' whose argument carries the row cast to the table's own row type. The XmlSchemaProviderAttribute
' on the second class names GetTypedTableSchema, which the XML serializer calls to obtain a schema
' type; the method also registers the DataSet's own schema in the supplied set, adding it at most
' once. The second table's column fields are shared by every accessor and hold Nothing until the
' constructors' InitClass or InitVars call assigns them. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOUploadMapCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOUploadMapCalsavoRow)
        
        ''' <summary>
        ''' The base call runs first, so untyped RowChanging handlers see the change before the
        ''' typed handlers do. The CType assumes e.Row is a FoDORDAVIOUploadMapCalsavoRow; any other
        ''' row type would raise InvalidCastException at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Reads the hidden backing field that Visual Basic creates for the event, so the
            ' event-argument object is built only when at least one handler is attached.
            If (Not (Me.FoDORDAVIOUploadMapCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadMapCalsavoRowChanging(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row of this table has been marked deleted; the typed handlers receive the
        ''' same row and action that the base event reported.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOUploadMapCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleted(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes effect; an exception thrown by a typed handler
        ''' propagates out of this method and stops the delete, just as it would from an untyped
        ''' RowDeleting handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOUploadMapCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadMapCalsavoRowDeleting(Me, New FoDORDAVIOUploadMapCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadMapCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, so no row in the Deleted state
        ''' is left for a later update to send to a database; to keep a pending deletion, call
        ''' Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOUploadMapCalsavoRow(ByVal row As FoDORDAVIOUploadMapCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that represents this table when it is serialized: a sequence of
        ''' any XSD-namespace elements (zero to unbounded) followed by one diffgram element, both
        ''' processed laxly, plus two fixed attributes that carry the DataSet namespace and this
        ''' table's type name. As a side effect, it makes sure the DataSet's full schema is present
        ''' in xs without adding a byte-identical copy twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; no data from any live DataSet is used.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value that XmlSchemaParticle treats as
            ' maxOccurs="unbounded", so any number of schema elements may come before the
            ' diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 exactly one
            ' diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue forces the serialized namespace attribute to match the DataSet's
            ' namespace, which ties this table type to that DataSet schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOUploadMapCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This schema is the one that either already exists in xs or is added to it at the
            ' end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are looked up by target namespace, and more than one schema can share a
            ' namespace, so each candidate is compared with the DataSet schema in full rather than
            ' by namespace alone.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' The DataSet schema is written once into s1; s2 is reused as the buffer for each
                ' candidate schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes left over from a longer
                        ' earlier candidate from staying at the end of the buffer and spoiling the
                        ' length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths is a cheap first filter: for example, a candidate of
                        ' 1180 bytes against a DataSet schema of 1200 bytes is skipped without
                        ' reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their ends after Write, so they are rewound
                            ' before the byte-by-byte comparison.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first byte that differs. Because the lengths are equal, s2 never
                            ' runs out before s1. For example, a mismatch at byte 40 leaves
                            ' Position at 41, which is short of Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only when every byte matched, which means an
                            ' identical schema is already registered. The method then returns
                            ' without adding another copy, so the schema set holds no duplicate
                            ' entry.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has the DataSet's target namespace, or when none of the
            ' schemas in that namespace is byte-identical to it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
        
        ''' <summary>
        ''' Each field caches one DataColumn of the table so that the accessor properties can return
        ''' it without a name lookup. The fields are Nothing until InitClass (in the public
        ''' constructor) or InitVars (in the serialization constructor) assigns them.
        ''' </summary>
        Private columnqBatchID As Global.System.Data.DataColumn
        
        Private columnTradeFeed_ID As Global.System.Data.DataColumn
        
        Private columnTransactionNumber As Global.System.Data.DataColumn
        
        Private columnSecurityProductKey As Global.System.Data.DataColumn
        
        Private columnAsOfTradeDate As Global.System.Data.DataColumn
        
        Private columnRecordType As Global.System.Data.DataColumn
        
        Private columnTraderAccountName As Global.System.Data.DataColumn
        
        Private columnSecurityIdentifier As Global.System.Data.DataColumn
        
        Private columnBuySellCoverShortFlag As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnSettlementDate As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnYield As Global.System.Data.DataColumn
        
        Private columnTradeAmount As Global.System.Data.DataColumn
        
        Private columnCustomerAccountCounterParty As Global.System.Data.DataColumn
        
        Private columnSettlementAmount As Global.System.Data.DataColumn
        
        Private columnAccruedInterestRepoInterest As Global.System.Data.DataColumn
        
        Private columnSettlementCurrencyRate As Global.System.Data.DataColumn
        
        Private columnSeriesExchangeCode As Global.System.Data.DataColumn
        
        Private columnTicker As Global.System.Data.DataColumn
        
        Private columnCouponStrikePrice As Global.System.Data.DataColumn
        
        Private columnSettlementCurrencyISOCode As Global.System.Data.DataColumn
        
        Private columnMaturityDateExpirationDate As Global.System.Data.DataColumn
        
        Private columnDaysToMaturity As Global.System.Data.DataColumn
        
        Private columnPrincipalLoanAmount As Global.System.Data.DataColumn
        
        Private columnTransactionCosts_Id As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnMasterTicketNumber As Global.System.Data.DataColumn
        
        Private columnTransactionType As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnUploadTime As Global.System.Data.DataColumn
        
        Private columnSalespersonLogin As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before initialization. BeginInit and EndInit bracket InitClass so
        ''' that the table finishes its setup as a single step when EndInit is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoIntBloombergAIMTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, but not columns or rows, from an untyped table.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values that the source only inherited stay inherited here. For example, a
        ''' source Locale of fr-FR inside an en-US DataSet is copied, while en-US inside en-US is
        ''' not. table.DataSet must not be Nothing, or the first comparison fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object identity.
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
        ''' The base constructor restores the table and its columns from the serialization data.
        ''' InitVars must then point the column fields at those restored columns; without that step
        ''' every column accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column accessor returns the cached DataColumn, for example to read a row value by
        ''' column object or to build a relation or constraint, and reflects whatever InitClass or
        ''' InitVars stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBatchIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if it is read before the column fields have been initialized.
                Return Me.columnqBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeFeed_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeFeed_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityProductKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityProductKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AsOfTradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsOfTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TraderAccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraderAccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellCoverShortFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuySellCoverShortFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustomerAccountCounterPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAccountCounterParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestRepoInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterestRepoInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementCurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesExchangeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesExchangeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TickerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettlementCurrencyISOCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettlementCurrencyISOCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateExpirationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDateExpirationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DaysToMaturityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaysToMaturity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalLoanAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalLoanAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionCosts_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionCosts_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterTicketNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploadTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalespersonLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalespersonLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so the count includes rows in the Deleted state until changes are
        ''' accepted. Browsable(false) hides the property from designers and property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' An empty table returns 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based positional access into Rows. The row is cast to the typed row class, and an
        ''' index outside 0 to Count - 1 throws from the Rows collection rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoIntBloombergAIMTrnRow
            Get
                Return CType(Me.Rows(index),FoIntBloombergAIMTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Handlers receive the row already typed,
        ''' and the Changing event comes before the change takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowChanging As FoIntBloombergAIMTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The Changed event comes after the change has been applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowChanged As FoIntBloombergAIMTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting event comes before a row is marked deleted; an exception thrown in a
        ''' handler stops the deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowDeleting As FoIntBloombergAIMTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleted event comes after a row is marked deleted; the row's current values can no
        ''' longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoIntBloombergAIMTrnRowDeleted As FoIntBloombergAIMTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one obtained from this table's NewRow and then
        ''' filled in. Rows.Add raises ArgumentException if the row already belongs to this table or
        ''' to another table, and constraint violations such as a duplicate primary key are raised
        ''' here as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub AddFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            ' The row enters the collection in the Added state and stays there until AcceptChanges
            ' is called or an update applies it.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
