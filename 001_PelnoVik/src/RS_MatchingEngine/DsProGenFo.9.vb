' Defines two typed tables nested inside the DsProGenFo dataset: an XML schema provider for
' FoDORDAVIOTransactionTrnDataTable, and the column fields, column accessors, constructors, typed
' indexer and row events of FoDORDAVIOTransactionTrnHstDataTable. GetTypedTableSchema describes
' the table to XML serialization as a sequence of two lax wildcards plus two fixed attributes. As
' a side effect, it registers the dataset's whole schema in the caller's XmlSchemaSet unless an
' equal copy under the same target namespace is already there. The history table keeps a private
' DataColumn field for each column, and each field is read through a matching read-only Column
' property. Its constructors build a fresh table, copy table-level settings from another table, or
' restore a serialized one.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOTransactionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTransactionTrnRow)
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table: a sequence of
            ''' two lax wildcards, plus fixed namespace and tableTypeName attributes. It also makes
            ''' sure the dataset's full schema is in xs, adding it unless a stored copy already
            ''' compares equal. Every path returns the same type object, so the paths differ only in
            ''' their effect on xs. xs must not be Nothing, because Contains, Schemas and Add are
            ''' called on it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type handed back to the caller. Its attributes and particle are all
                ' set before either return point is reached.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' The sequence keeps its items in the order they are added. Instance content must
                ' therefore list the XML Schema namespace elements before the diffgram element.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new, empty dataset serves only as a source for its Namespace and its
                ' serializable schema. None of its tables or rows are read here.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace from zero
                ' (MinOccurs 0) up to unbounded (MaxOccurs Decimal.MaxValue). An instance may
                ' therefore carry no such element or several.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates a matched element when a declaration for it is known
                ' and skips it otherwise. Unknown content under this wildcard does not by itself
                ' fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes the diffgram namespace with MinOccurs 1. MaxOccurs
                ' keeps the particle default of 1, so exactly one such element is expected after
                ' the first wildcard's elements.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' This wildcard is also lax, for the same reason as the first: content without a
                ' known declaration is accepted rather than rejected.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' A fixed attribute value means an instance that supplies a different value fails
                ' validation. Here that ties the content to the dataset's own Namespace.
                attribute1.Name = "namespace"
                ' The value is read from the throwaway dataset instance, so it always matches the
                ' Namespace that DsProGenFo gives itself on construction.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This is a literal copy of the typed table class name and is not derived from the
                ' type. If the class is renamed, this string has to change with it.
                attribute2.FixedValue = "FoDORDAVIOTransactionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The particle is assigned once both wildcards are already in the sequence. What
                ' matters for validation is the order of items inside the sequence.
                type.Particle = sequence
                ' Full serializable schema of the dataset, covering all of its tables. This is the
                ' object that may be added to xs further down.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is only needed when xs already holds something under the
                ' dataset's target namespace. Otherwise control skips straight to Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized dataset schema, written once. s2 is reused as
                    ' scratch space for each candidate schema already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once, before the loop, because it does not
                        ' change from one candidate to the next.
                        dsSchema.Write(s1)
                        ' Walks every schema that xs has registered under the dataset's target
                        ' namespace. There may be more than one, so each is tried in turn until
                        ' one matches.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            ' Each enumerated item is cast to XmlSchema before being written out
                            ' for comparison.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 to zero length discards the previous candidate's
                            ' bytes. Without this, a shorter candidate would be compared against
                            ' leftover tail data from an earlier one.
                            s2.SetLength(0)
                            ' The candidate is written to s2 the same way the dataset schema was
                            ' written to s1, so the two are compared in the same serialized form.
                            schema.Write(s2)
                            ' Streams of different length are treated as different without reading
                            ' a byte. For example, a 4000-byte candidate against a 4120-byte
                            ' dataset schema moves straight on to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left each one
                                ' positioned at its end. Reading from there would return
                                ' end-of-stream at once.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream and keeps looping
                                ' while they agree. The loop body is empty because the condition
                                ' itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The dataset schema
                                ' then counts as already present and is not added to xs a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    ' An early return inside Try still runs the Finally block, so
                                    ' both memory streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit from Try: the early return, falling
                        ' out of the loop, or an exception from Write or the enumerator. Each
                        ' stream is closed after its Nothing check.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace, or when no candidate under it
                ' compared equal. The dataset schema is then added to xs.
                xs.Add(dsSchema)
                ' Returns the same type object as the early return. A caller cannot tell from the
                ' result alone whether xs was modified.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOTransactionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTransactionTrnHstRow)
            
            ''' <summary>
            ''' Every column field is private and is read only through the matching read-only Column
            ''' property further down. None has an initializer, so a field holds Nothing until
            ''' something assigns it, and its property returns Nothing until then.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Fields with the q prefix are declared and exposed exactly like the rest. The prefix
            ''' carries no behaviour anywhere in this file.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            Private columnqBatchID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqUniqueRef As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Date-named fields are typed only as DataColumn. Nothing in these declarations fixes
            ''' the DataType of the column behind them.
            ''' </summary>
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Amount and rate fields such as this one are plain DataColumn references too. Any
            ''' numeric type or precision comes from how the column itself is built, not from this
            ''' declaration.
            ''' </summary>
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetProceedFC As Global.System.Data.DataColumn
            
            Private columnSaleCostFC As Global.System.Data.DataColumn
            
            Private columnSaleCostSC As Global.System.Data.DataColumn
            
            Private columnBuyParcelID As Global.System.Data.DataColumn
            
            Private columnYieldRate As Global.System.Data.DataColumn
            
            Private columnAccInt As Global.System.Data.DataColumn
            
            Private columnInterestToMaturity As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Flag-named fields are likewise plain DataColumn fields, with no Boolean or other
            ''' type implied by the declaration.
            ''' </summary>
            Private columnRolloverFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            Private columnExpBrokerageFee As Global.System.Data.DataColumn
            
            Private columnExpClearingFee As Global.System.Data.DataColumn
            
            Private columnExpStampDuty As Global.System.Data.DataColumn
            
            Private columnExpTax As Global.System.Data.DataColumn
            
            Private columnExpOtherFee As Global.System.Data.DataColumn
            
            Private columnCorpExIncome As Global.System.Data.DataColumn
            
            Private columnCorpExTax As Global.System.Data.DataColumn
            
            Private columnCorpExFee As Global.System.Data.DataColumn
            
            Private columnCorpExSettCurrency As Global.System.Data.DataColumn
            
            Private columnOtherRef As Global.System.Data.DataColumn
            
            Private columnExercisePrice As Global.System.Data.DataColumn
            
            Private columnExerciseDate As Global.System.Data.DataColumn
            
            Private columnCallDate As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnNewStockCode As Global.System.Data.DataColumn
            
            Private columnCurrencyPair As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This field and the error and validation fields that follow are declared in the same
            ''' way as all the others. Their values depend entirely on what the constructors'
            ''' initialization calls assign.
            ''' </summary>
            Private columnUploadFlag As Global.System.Data.DataColumn
            
            Private columnErrDesc As Global.System.Data.DataColumn
            
            Private columnValidationResult As Global.System.Data.DataColumn
            
            Private columnFileCategory As Global.System.Data.DataColumn
            
            Private columnRecordSeq As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table and names it FoDORDAVIOTransactionTrnHst. BeginInit and
            ''' EndInit bracket the InitClass call, so the DataTable treats that setup as a single
            ''' initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass, so InitClass runs against a table that already
                ' carries its final name.
                Me.TableName = "FoDORDAVIOTransactionTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows. It
            ''' calls neither InitClass nor InitVars, so the column fields are not assigned by this
            ''' constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its dataset.
                ' Otherwise it is left to follow the dataset this table later joins. table.DataSet
                ' is read directly here, so the source table must belong to a dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, two distinct
                ' CultureInfo objects that both give "en-US" count as equal, and no copy is made.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule as CaseSensitive and Locale: it is copied only
                ' when the source table overrides its dataset's value.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, without comparing them
                ' against the source table's dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the table from serialized data. The base DataTable constructor rebuilds the
            ''' table's state from info first, so InitVars runs against the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor by default. The same
            ''' attribute has the same effect on every other member that carries it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the field directly, with no lookup by name. It is therefore cheaper than
            ''' going through Columns with a string, and a mistyped column name cannot make it fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBatchID
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same DataColumn instance on every call, so it can be used as an index
            ''' into row values, for example row(table.qFundCodeColumn).
            ''' </summary>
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
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTranMethod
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
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUniqueRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUniqueRef
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn is a reference type, so the object returned here is the field's own
            ''' column. Changing its properties changes the column as this table sees it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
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
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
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
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only property: callers cannot replace the column object through it, only read
            ''' the reference held in the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceedFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SaleCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSaleCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SaleCostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSaleCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other Column properties, this one returns Nothing if the field was never
            ''' assigned. Callers that index rows with it would then fail at the row access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YieldRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYieldRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestToMaturityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInterestToMaturity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RolloverFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRolloverFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpBrokerageFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpStampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpStampDuty
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpOtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpOtherFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCorpExIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCorpExTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCorpExFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CorpExSettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCorpExSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCallDate
                End Get
            End Property
            
            ''' <summary>
            ''' The name is used exactly as it stands; the accessor adds nothing beyond returning
            ''' its field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrencyPair
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as the other accessors. Code that flags or reports rows can reach this
            ''' column without hard-coding its name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidationResultColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValidationResult
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecordSeqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecordSeq
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last accessor declared here, and it follows the same field-return
            ''' pattern as all the ones above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids and designers. The value is
            ''' Rows.Count, so it still includes rows whose state is Deleted until their changes are
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' For example, after adding three rows and deleting one without accepting
                    ' changes, Count still reports 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The Default keyword makes table(i) shorthand for table.Item(i), which returns a
            ''' typed row with no cast needed at the call site.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOTransactionTrnHstRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. The CType cast fails for
                    ' any row in this table that is not a FoDORDAVIOTransactionTrnHstRow.
                    Return CType(Me.Rows(index),FoDORDAVIOTransactionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Row events for this table, declared with the typed handler for
            ''' FoDORDAVIOTransactionTrnHstRow. Subscribers attach here rather than to the base DataTable
            ''' events to get the typed handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanging As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared with the same handler type as the Changing event above. One handler method
            ''' signature can therefore serve each of these row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanged As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' This event uses the same typed handler as Changing and Changed, so a subscriber
            ''' receives the row already typed as a FoDORDAVIOTransactionTrnHstRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowDeleting As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
