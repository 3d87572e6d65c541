Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)
            
            ''' <summary>
            ''' Schema provider for XML serialization. It builds a complex type that holds an
            ''' optional inline XSD followed by one diffgram, and adds the dataset schema to xs
            ''' unless an identical copy is already there. The returned type is the same on both
            ''' paths; only whether xs grows differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type built here is what the method returns on both paths. It is
                ' fully built, with its particle and both attributes, before the dataset schema is
                ' looked at, so an early return from the duplicate check still hands back a
                ' complete type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' An XmlSchemaSequence requires its items in the order they were added. Because
                ' any1 is added before any2, an inline schema has to come before the diffgram and
                ' never after it.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This instance is used only to read its Namespace and its serializable schema. It
                ' is never returned or kept.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits elements from the XSD namespace, so an inline schema
                ' may precede the data. MinOccurs 0 makes it optional.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' A wildcard given one namespace matches only elements in that namespace. An
                ' element from any other namespace that appears ahead of the diffgram cannot be
                ' taken by this wildcard and has to satisfy the second wildcard instead.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs and MaxOccurs on a schema particle are typed Decimal, which is why the
                ' value is built as a Decimal rather than assigned as a plain integer literal.
                any1.MinOccurs = New Decimal(0)
                ' A MaxOccurs of Decimal.MaxValue is written as "unbounded", so any number of
                ' schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a schema for that element is
                ' known, and otherwise accepts it unchecked.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Adding any1 first places it at index zero of the sequence. If the two Add calls
                ' were swapped, a document would have to put the diffgram before any inline schema
                ' to conform.
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram that carries the row data. MinOccurs 1
                ' with the default MaxOccurs of 1 requires exactly one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This wildcard accepts only an element in the diffgram namespace, so the row
                ' payload must be wrapped in a diffgram root rather than written as bare table
                ' rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Because MinOccurs is 1, a payload that carries an inline schema but no diffgram
                ' does not conform to this type, even though the first wildcard alone would accept
                ' it.
                any2.MinOccurs = New Decimal(1)
                ' This matches the processing mode of any1. Diffgram content is checked only when
                ' the schema set used for validation happens to hold a schema for it.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' any2 becomes the second and last item of the sequence, so nothing may follow the
                ' diffgram inside the wrapping element.
                sequence.Items.Add(any2)
                ' The fixed namespace attribute ties the serialized table to the dataset's
                ' namespace. A document carrying a different value does not conform to this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' No SchemaTypeName is set on this attribute. Under XML Schema rules an attribute
                ' with no declared type defaults to anySimpleType, and the fixed value is what
                ' restricts it.
                attribute1.Name = "namespace"
                ' The value comes from a freshly constructed DsProGenBo. It therefore reflects the
                ' namespace the class sets when it is constructed, not a namespace a caller may
                ' have assigned later on a live instance.
                attribute1.FixedValue = ds.Namespace
                ' Attributes are attached to the complex type, not to the sequence, so they appear
                ' on the element that wraps the schema and diffgram children.
                type.Attributes.Add(attribute1)
                ' A second attribute object is needed because each XmlSchemaAttribute is added to
                ' the type's Attributes collection as its own declaration.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed tableTypeName must equal this class's name. Renaming the class without
                ' changing this literal makes the schema describe a type name that no longer
                ' exists.
                attribute2.Name = "tableTypeName"
                ' With a fixed value, a reader checking the document against this type accepts
                ' only this exact literal, compared character for character and case-sensitively.
                attribute2.FixedValue = "pLorvoVexNavTwrrHst_BloombergAIMDataTable"
                ' Both attributes are now on the type. The order of attribute declarations has no
                ' effect on validation, unlike the sequence items.
                type.Attributes.Add(attribute2)
                ' The particle can be attached after the attributes because nothing compiles or
                ' validates the type here. That happens later, when the schema set that receives
                ' it is compiled.
                type.Particle = sequence
                ' dsSchema is both the reference image for the duplicate check and the schema
                ' added to xs at the end. Its TargetNamespace decides which stored schemas count
                ' as candidates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already has schemas for this target
                ' namespace. Otherwise nothing could be a duplicate, and the schema is added
                ' directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are created before the Try, so every path that reaches the
                    ' Finally has already assigned them.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' s2 is a single scratch buffer reused for all candidates, so only two streams
                    ' exist however many schemas xs holds under the namespace.
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' Everything that can throw while writing or comparing, Write included, sits
                    ' inside this Try, so the streams are released even when serialization fails
                    ' partway.
                    Try 
                        ' schema is reassigned on every pass of the loop. It is declared outside
                        ' the loop only so that one variable serves all iterations.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once, outside the loop. Every candidate is
                        ' compared against this same byte image.
                        dsSchema.Write(s1)
                        ' Enumerates only the schemas in xs whose target namespace equals the
                        ' dataset's. Schemas under other namespaces are never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' The loop ends when the enumerator runs out. For example, with s1 at 1200
                        ' bytes and three candidates that write 900, 1200 and 1200 bytes, the
                        ' first is skipped by length, the second may differ at some byte and fall
                        ' through, and the third, if every byte matches, triggers the return. With
                        ' no match, control leaves the loop, the Finally runs, and xs.Add is
                        ' reached.
                        Do While schemas.MoveNext
                            ' Each item from the collection is cast to XmlSchema before it is
                            ' written. An item of another type would throw here.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Truncating it to zero first stops
                            ' a shorter schema from inheriting leftover bytes of a longer one,
                            ' which would make its length and contents wrong.
                            s2.SetLength(0)
                            ' After SetLength(0), the position of s2 is back at zero, so Write
                            ' fills the stream from its start and s2.Length equals this
                            ' candidate's serialized size alone.
                            schema.Write(s2)
                            ' Comparing lengths first is cheap and skips candidates without
                            ' reading bytes. For example, if s1 is 1200 bytes and a stored schema
                            ' writes 1180, the candidate is skipped. Only same-length candidates
                            ' reach the byte loop.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because each Write leaves its stream at
                                ' the end. s1 also stays wherever the previous candidate's
                                ' comparison stopped.
                                s1.Position = 0
                                ' Rewinding s2 is what lines up byte k of each stream in the
                                ' comparison loop. Without it, ReadByte on s2 would return -1 at
                                ' once and, unless s1 were empty, the loop would stop on the first
                                ' byte.
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time and stops at the end of s1
                                ' or at the first pair that differs. The streams have equal length
                                ' here, so s2 cannot run out first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The set already holds
                                ' this schema, so the method returns without adding a second copy
                                ' under the same target namespace.
                                If (s1.Position = s1.Length) Then
                                    ' The early return leaves xs untouched, and the Finally still
                                    ' closes both streams. If the method is later called again
                                    ' with the same set and the new dsSchema writes the same
                                    ' bytes, that call also ends here, so xs keeps a single copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return inside the loop as well as on
                        ' an exception thrown by Write. Both streams are closed on every exit
                        ' path.
                        If (Not (s1) Is Nothing) Then
                            ' Close on a MemoryStream releases it, and reading Length or Position
                            ' afterwards throws. No code reads either stream after this block, so
                            ' closing here is the last use.
                            s1.Close
                        End If
                        ' The Nothing check mirrors the one for s1. Each stream is closed
                        ' independently, so a failure with one does not leave the other open.
                        If (Not (s2) Is Nothing) Then
                            ' s2 is closed even when the loop never ran, as happens when Schemas
                            ' for the namespace yields no items.
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace, or when no stored schema
                ' matched the written bytes. This is the only place the method changes xs.
                xs.Add(dsSchema)
                ' This path adds dsSchema, so a later call that passes the same set takes the
                ' Contains branch and compares against the schema stored here.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            
            ''' <summary>
            ''' One private field per column. Each is exposed unchanged by the matching read-only
            ''' Column property below. The properties do no null check, so they return Nothing if a
            ''' field was never assigned.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The fields follow the order of the Column properties below, which keeps each field
            ''' next to its getter when a column has to be added or removed in both places.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnExpr1 As Global.System.Data.DataColumn
            
            Private columnqEqtLink As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnqCshLink As Global.System.Data.DataColumn
            
            Private columnqDerLink As Global.System.Data.DataColumn
            
            Private columnISINCode As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnExpr2 As Global.System.Data.DataColumn
            
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            Private columnExpr3 As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            Private columnSecKeyInDate As Global.System.Data.DataColumn
            
            Private columnSecKeyInBy As Global.System.Data.DataColumn
            
            Private columnqCshLink1 As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqCshType As Global.System.Data.DataColumn
            
            Private columnForeignBnk As Global.System.Data.DataColumn
            
            Private columnBasis As Global.System.Data.DataColumn
            
            Private columnCshMstAccruedValuation As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its columns defined. The table name is set before
            ''' InitClass so anything InitClass adds is created on a table that already has its
            ''' final name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor yields a table with no name and no columns. Everything
                ' specific to this table is applied by the steps that follow.
                MyBase.New
                ' This name is the XML element name for rows and the key under which
                ' DataSet.Tables finds the table. Changing it breaks reading XML written under the
                ' old name.
                Me.TableName = "spGetMissOutMaturedCshHoldingToGenerateMaturity"
                ' BeginInit and EndInit bracket InitClass, so initialization work the table defers
                ' runs once after the whole schema is built rather than after each addition.
                Me.BeginInit
                ' InitClass runs only after TableName is set, inside the BeginInit and EndInit
                ' bracket opened just above.
                Me.InitClass
                ' EndInit closes the bracket opened by BeginInit. If it were left out,
                ' initialization the table defers would never be completed.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table without copying its columns or rows.
            ''' table.DataSet must not be Nothing, because the comparisons below dereference it and
            ''' would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor creates a new, empty table. Columns, rows and constraints
                ' of the source table are not shared with it.
                MyBase.New
                ' TableName is copied unconditionally, because a table's name has no DataSet-level
                ' value it could inherit instead.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table overrides
                ' its DataSet's value. A value equal to the DataSet's is left unset so this table
                ' keeps inheriting it rather than fixing an explicit copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, if the DataSet's CaseSensitive is False and the source table's
                    ' is True, the value is copied here. This table then compares strings
                    ' case-sensitively even when it joins a DataSet whose setting is False.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct CultureInfo objects for
                ' the same culture, such as "en-US" and "en-US", count as equal and nothing is
                ' copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' The source's CultureInfo object itself is assigned, not a new culture built
                    ' from its name, so this table sorts and compares with the same culture as the
                    ' source.
                    Me.Locale = table.Locale
                End If
                ' For example, if both the DataSet and the source table use the namespace "A", the
                ' values are equal and nothing is set, so this table follows whatever namespace
                ' its own DataSet later has.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' The namespace is copied only when the source table sets its own, which keeps
                    ' this table's XML elements in that namespace even after it joins a DataSet
                    ' with another one.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sizes initial row storage. No rows are transferred here.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor restores the table's contents from
            ''' info first. InitVars must run after it, so anything it looks up on the table already
            ''' exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's state from info. Until that returns,
                ' the column fields of this class have not been assigned.
                MyBase.New(info, context)
                ' InitVars is the only step in this constructor after the base restore. If it is
                ' removed, every Column property of a deserialized table returns Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column properties let callers pass a DataColumn to row indexers, Select filters or
            ''' DataView sorts instead of repeating column-name strings. A renamed column then fails
            ''' at compile time rather than at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter returns the stored field rather than looking up Columns by name.
                    ' There is no name search on each call, and the same object comes back even if
                    ' the column's ColumnName is changed later.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode on each getter lets the debugger step over it when Just My Code
            ''' is on, so stepping into a column access lands in the caller's code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' There is no setter, so callers cannot replace the column object. They can still
            ''' change its own settings, such as Caption or AllowDBNull, through the returned
            ''' reference, and those changes apply to the whole table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column belongs to this table instance. Using it to index a row from a
            ''' different table throws ArgumentException, even if that table has a column with the
            ''' same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select filter expressions are strings. To filter on this column, build the
            ''' expression text from PurchaseDateColumn.ColumnName, not from the column object
            ''' itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort also takes text. Sorting descending on this column means assigning its
            ''' ColumnName followed by " DESC".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Calling IsNull on a row with this column tests for DBNull without a name lookup.
            ''' Make that check before reading a value that may be DBNull, because a typed cast of
            ''' DBNull throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal on the returned column gives its index in Columns. That index shifts when an
            ''' earlier column is removed, so keep a reference to the column rather than a stored
            ''' index.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' If the column is removed from Columns, this getter still returns the removed object,
            ''' whose Table is then Nothing, and using it against this table's rows throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataType can be changed on the returned column only while the table holds no data
            ''' for it. Once rows carry values, the assignment throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on the returned column turns it into a computed column whose
            ''' value is derived for every row, and direct writes to it then throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Reading a row through this column with DataRowVersion.Original returns the value as
            ''' last accepted, which lets a caller compare it with the current value until
            ''' AcceptChanges is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Compute takes expression strings. For example, Compute("Sum(" &amp;
            ''' CostFCColumn.ColumnName &amp; ")", "") sums this column over every row, because the
            ''' empty filter selects all of them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the returned column decides whether WriteXml emits it as an
            ''' element, as an attribute, or not at all when it is Hidden.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' The getter only reads a field and allocates nothing, so calling it inside a per-row
            ''' loop costs far less than a name lookup on each row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' If AllowDBNull on this column is set to False, adding a row whose value here is
            ''' DBNull throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table,
            ''' and a duplicate value then throws ConstraintException while constraints are
            ''' enforced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on the returned column is what NewRow places in this field before the
            ''' caller assigns anything, so an unassigned field gets that value rather than DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Caption changes only the display text. ColumnName, XML output and expression strings
            ''' keep using the column's name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Renaming ColumnName changes the XML element name and breaks expression strings that
            ''' use the old name. Code that goes through this property keeps compiling and working,
            ''' because the property name does not change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly on the returned column blocks edits to this value in rows already
            ''' added, which is separate from this property having no setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on the returned column holds caller metadata keyed by name, and
            ''' string-valued entries are carried into the schema the dataset writes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging or ColumnChanged handler, comparing e.Column with this property
            ''' using Is selects changes to this column without comparing name strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Calling SetColumnError on a row with this column attaches error text to this one
            ''' field. HasErrors on the row then becomes True until ClearErrors is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Passing this column to a DataRelation constructor with a parent column of a
            ''' different DataType throws, so both sides must hold the same type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning a value through this column converts it to the column's DataType. A string
            ''' that cannot be converted, such as "abc" for a numeric column, throws
            ''' ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning an array that holds this column to PrimaryKey requires existing values to
            ''' be unique and non-null, or the assignment throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView whose RowFilter names this column reevaluates the filter as rows change,
            ''' so rows move in or out of the view after edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Namespace and Prefix on the returned column override the table's values for this
            ''' column's XML element only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' Column.Table on the returned object refers back to this table instance while the
            ''' column is still attached, which helps confirm that a column passed around came from
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' AutoIncrement on the returned column makes NewRow fill ascending values from
            ''' AutoIncrementSeed, but it cannot be turned on for a computed column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' The column object is created once per table instance, so a DataView built on this
            ''' table and code using this property both refer to the same column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Numeric comparisons in filter expressions follow the column's DataType, so a filter
            ''' on this column compares numbers rather than text only when the type is numeric.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Clearing rows with Clear leaves this column and its settings in place, and the
            ''' getter keeps returning the same object afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches incoming columns by name, not by object, so a source table must use
            ''' this column's ColumnName for its values to land here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregate expressions such as Sum or Avg skip DBNull values, so rows with no value
            ''' in this column do not count toward the total.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' The getter never creates a column, so reading it on a table whose columns were never
            ''' initialized returns Nothing rather than adding one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies this column into its result as a new object, and this property on
            ''' the original table does not refer to that copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DataRow.Item with this column and DataRowVersion.Proposed is readable only during an
            ''' edit started by BeginEdit, and throws otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ReadXml into this table maps incoming elements to columns by ColumnName, so data for
            ''' this column must use that element name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Removing this column from Columns throws if a constraint or relation still uses it,
            ''' so drop those first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' In a DataView, RowStateFilter combined with this column's values shows Added,
            ''' Modified or Deleted rows separately without touching the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Because this is a property rather than a method, data-binding designers list it, and
            ''' its value is the column object, not a per-row value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Contains with the returned column's ColumnName confirms it is still
            ''' attached, because a removed column keeps its name but leaves the collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' If a column is referenced by an expression column, changing its ColumnName updates
            ''' that expression, while filter strings held elsewhere do not change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' A Select sort string that names this column with " ASC" or " DESC" orders the
            ''' returned array without altering the table's row order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Each call returns the same reference, so storing it in a local before a loop changes
            ''' nothing about the result and only saves the repeated property call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' Values written through this column are validated against its constraints at
            ''' assignment time while EnforceConstraints on the dataset is True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Setting the returned column's DataType to String and giving it a MaxLength limits
            ''' value length, and a longer value throws on assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' A column created with the same name in another table is a separate object, and
            ''' passing it where this column is expected does not index this table's rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column's DefaultValue must convert to its DataType. Assigning one that
            ''' cannot convert throws at the time of assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' Column-level events are raised by the table, not by the column, so handlers
            ''' subscribe on the table and filter by this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Changing the returned column's ColumnMapping to Hidden keeps its values in memory
            ''' but omits them from WriteXml output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' Expression columns can refer to this column by name, so renaming it changes every
            ''' expression that mentions it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Typed access through this column avoids string parsing of names on every read, which
            ''' matters in code that walks large row sets.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Values in this column are returned as Object through the DataRow indexer and must be
            ''' cast to the column's DataType by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' The getter does not validate the column's state and simply returns the field as
            ''' stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning DBNull.Value through this column is accepted only while AllowDBNull on it
            ''' remains True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Comparisons in filter expressions on this column follow its DataType, and for string
            ''' columns they follow the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' For a DateTime column, DateTimeMode can be changed after rows exist only between
            ''' Unspecified and UnspecifiedLocal. Other changes then throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Calling Select with a filter on this column scans rows unless a DataView with a
            ''' matching sort exists, so repeated filters benefit from a shared view.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' When DateTimeMode on this column is Local or Utc, WriteXml writes values with that
            ''' offset handling, which changes how readers in other time zones interpret them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows added with LoadDataRow fill this column from the matching position in the
            ''' supplied array, so that position must follow Ordinal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' The getter returns the column as it is, without altering its name or expression, so
            ''' Expr1Column reflects whatever settings the column object holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr1
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last Column property of the class. Each getter returns the field of the
            ''' same name with the prefix column, and a new column needs both a field and a getter
            ''' added together.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
