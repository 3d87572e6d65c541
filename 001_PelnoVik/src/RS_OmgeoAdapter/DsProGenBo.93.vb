Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexNavTwrrHst_BloombergAIMDataTable
            Inherits TypedTableBase(Of pLorvoVexNavTwrrHst_BloombergAIMRow)
            
            ''' <summary>
            ''' This is the schema provider named by XmlSchemaProviderAttribute for this table type.
            ''' It describes the table to the XML serializer as any XSD content followed by one
            ''' diffgram element. It also makes sure the whole DataSet schema is present in xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The complex type is fully built before xs is examined, so both return paths hand
                ' back the same description: a sequence of two wildcards plus two fixed
                ' attributes, with no named child elements for the individual columns.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                ' A sequence, unlike a choice or an all group, requires its items in the order
                ' they are added, so the two Items.Add calls below set the element order that
                ' readers must follow.
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' This instance exists only to supply the DataSet's Namespace and schema. It is
                ' never filled with data.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard lets a serialized table carry inline schema content ahead of
                ' its data.
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' Restricting the wildcard to this one namespace URI means elements from any other
                ' namespace do not match this particle.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded elements from the XSD namespace are allowed. A MaxOccurs of
                ' Decimal.MaxValue is how XmlSchemaParticle represents "unbounded".
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, elements are validated only when a matching declaration is
                ' available. Otherwise they are accepted as they are.
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard stands for the diffgram, the DataSet XML format that carries
                ' rows together with their current and original values.
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required. MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                ' Lax again, so diffgram content is accepted even when the set holds no
                ' declaration that matches it.
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes are attached to the complex type, so they describe the element
                ' that wraps the sequence and not the items inside it.
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute is fixed to the DataSet's namespace, so a reader can only accept a
                ' table from that same namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' As with any fixed attribute, an instance that leaves it out is read as having
                ' the fixed value, and an instance that includes it must match that value exactly.
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The table's class name is written as a fixed attribute. Renaming the class
                ' without updating this string makes the two disagree.
                attribute2.FixedValue = "pLorvoVexNavTwrrHst_BloombergAIMDataTable"
                type.Attributes.Add(attribute2)
                ' The particle is assigned after both any-elements are added, and the XSD element
                ' comes before the diffgram element in the sequence.
                type.Particle = sequence
                ' The schema is taken from the unfilled ds instance, so it reflects the DataSet's
                ' declared tables and columns and not any rows or changes made to a live instance.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains matches on target namespace only. A True result means some schema with
                ' that namespace is already in xs, not that it equals dsSchema, which is why the
                ' byte comparison follows.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds dsSchema in serialized form and s2 holds each candidate in turn.
                    ' Both live only for this block.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    ' Try/Finally closes the streams on every exit: the early Return on a match,
                    ' the normal end of the loop, or an exception thrown by Write or by the
                    ' enumerator.
                    Try 
                        Dim schemaItem As Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once and then compared against every
                        ' candidate.
                        dsSchema.Write(s1)
                        ' More than one schema in the set can share the DataSet's target
                        ' namespace, so each one is checked.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' When the namespace lookup yields no items, MoveNext is False at once,
                        ' the body never runs, and control falls through to xs.Add.
                        Do While schemas.MoveNext
                            ' Schemas(namespace) returns an untyped ICollection, so each item is
                            ' cast back to XmlSchema before it is used.
                            schemaItem = CType(schemas.Current,Schema.XmlSchema)
                            ' The stream s2 is reused for each candidate schema. Truncating it
                            ' first keeps bytes from a longer previous candidate out of the
                            ' comparison.
                            s2.SetLength(0)
                            ' SetLength(0) also moves the position to 0, so Write starts at the
                            ' beginning of s2 and the stream ends up exactly as long as this
                            ' candidate's serialized form.
                            schemaItem.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the byte
                            ' comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves each stream at its end, and an earlier candidate
                                ' may have left s1 partway through. Without the rewind, s1 would
                                ' already be at its end, and any candidate of the same length
                                ' would be taken as a match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop compares one byte at a time and stops at the first
                                ' mismatch or when s1 is used up. The lengths are already equal,
                                ' so s2 cannot run out first. Note that ReadByte returns -1 at end
                                ' of stream, and the check on s1.Position guards against that
                                ' case.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position only reaches the end when every byte matched. For
                                ' example, two 4,000-byte schemas that differ at byte 1,200 stop
                                ' with Position at 1,201, and the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    ' A Return inside Try still runs the Finally block, so the
                                    ' streams are closed. The xs.Add below is skipped because an
                                    ' identical schema is already present.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing releases each stream's buffer once the comparison is over,
                        ' whichever path left the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema for the namespace exists or none is
                ' byte-identical. The returned type is the same in both paths; only the contents
                ' of xs differ.
                xs.Add(dsSchema)
                ' After the Add, a later call for another table of this same DataSet finds
                ' dsSchema in xs. Its bytes compare equal, so the early Return above is taken and
                ' the schema is not added again.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            
            ''' <summary>
            ''' Each field below backs one of the read-only ...Column properties further down. The
            ''' field names follow the column names exactly, including Expr1, Expr2, Expr3 and
            ''' qCshLink1, so renaming a field or property does not rename the underlying column.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' Each field is typed only as DataColumn. The kind of value a column holds is set on
            ''' the DataColumn object itself, so these declarations fix nothing about dates, numbers
            ''' or text.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnExpr1 As DataColumn
            
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnExpr2 As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnExpr3 As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnSecKeyInDate As DataColumn
            
            Private columnSecKeyInBy As DataColumn
            
            Private columnqCshLink1 As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqCshType As DataColumn
            
            Private columnForeignBnk As DataColumn
            
            Private columnBasis As DataColumn
            
            ''' <summary>
            ''' Like every field above, this one is Nothing until something assigns it, and its
            ''' property returns that Nothing unchanged if it is read earlier.
            ''' </summary>
            Private columnCshMstAccruedValuation As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor makes an empty table with no name and no columns. The name
                ' is set right after, before initialization begins.
                MyBase.New
                ' The table name is the key under which the DataSet holds this table. It is also
                ' the element name used when the table is written to or read from XML. Changing it
                ' breaks matching with existing data that uses the old name.
                Me.TableName = "spGetMissOutMaturedCshHoldingToGenerateMaturity"
                ' The columns are created between BeginInit and EndInit, so initialization
                ' finishes once, after all of them exist.
                Me.BeginInit
                ' InitClass runs only in this constructor. The other two constructors do not call
                ' it.
                Me.InitClass
                ' EndInit closes the initialization opened by BeginInit. Leaving it out would keep
                ' the table in its initializing state after construction.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an existing untyped DataTable and copies table-level
            ''' settings only; no rows or columns are copied here. It reads table.DataSet, so a
            ''' source table that belongs to no DataSet makes this constructor fail with a
            ''' NullReferenceException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The name comes from the source table rather than the fixed name the
                ' parameterless constructor uses, so whatever name the source carries is kept.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, the typed table keeps following
                ' whatever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, not by object reference, so two separate
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Example: a source table with Locale en-GB inside a DataSet whose Locale is
                    ' en-US gives different strings, so en-GB is copied. With en-US on both sides,
                    ' nothing is assigned.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied even when they match the DataSet's values.
                Me.Prefix = table.Prefix
                ' MinimumCapacity sets only the initial row storage. The table still grows past it
                ' as rows are added.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized data. The base constructor restores the table,
            ''' including its columns, from info before InitVars runs, so InitVars sees the
            ''' deserialized state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn object itself rather than a value.
            ''' This is useful for expressions, sorting and row indexers that need the column and
            ''' not its name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' The property returns whatever the field currently holds. The field is set by
                    ' the constructors' initialization calls, not by this property.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are separate
                    ' columns. Code that works with maturities should pick the one it needs by
                    ' name and not assume they are equal.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' The getter is a plain field read. It never creates, looks up or checks the column,
            ''' so it does not throw, and it returns the same object on each call while the field is
            ''' unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' The returned object is the live column. Setting AllowDBNull, DefaultValue or Caption
            ''' on it changes the schema for every row of the table, and every other holder of the
            ''' reference sees the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Passing this object to a row's indexer, as in row(table.PurchaseDateColumn), skips
            ''' the lookup a string index needs. The value comes back as Object and is DBNull.Value
            ''' when the cell is empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Test row.IsNull with this column before casting its value, because a direct cast of
            ''' DBNull.Value to a date throws an InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Filter and sort strings for Select or a DataView name the column by its ColumnName
            ''' text, so renaming this property leaves them working, while renaming the column
            ''' itself breaks them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Each table instance has its own column objects. The DataRow indexer throws
            ''' ArgumentException when it is given a column from another table, even one with the
            ''' same name, such as a column from a Copy or Clone of this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' If the column is removed from Columns, this property keeps returning the removed
            ''' object, whose Table is then Nothing and whose Ordinal is -1.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal on the returned column gives its position in Columns. That position follows
            ''' the order in which columns were added, not the order of the fields above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Building a DataRelation or a UniqueConstraint needs DataColumn objects, and this
            ''' property supplies one without searching Columns by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregates through Compute name the column inside the expression string, for example
            ''' Sum(CostSC), so this object is not what Compute uses.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' row(column, DataRowVersion.Original) with this object reads the value as it was
            ''' before the latest edit, which allows an edited value to be compared with the earlier
            ''' one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on the returned column turns it into a computed column, and
            ''' assigning its value row by row then raises an error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Caption on the returned object can be changed for display without touching
            ''' ColumnName, so code that finds the column by name is unaffected.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' There is no setter, so callers cannot swap in a different column through this
            ''' property. Only code inside the class can change the field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' Every ...Column property is typed DataColumn whatever the column's data type, so
            ''' values read through it need a cast chosen from its DataType where they are used.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table.
            ''' It fails if existing rows already hold duplicate values in this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False on the returned column fails when any existing row
            ''' already holds a null in it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' A DefaultValue set through the returned column applies only to rows created
            ''' afterwards. Existing rows keep their values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' SetOrdinal on the returned object moves the column within Columns and shifts the
            ''' ordinals of the columns between its old and new positions, which breaks code that
            ''' indexes rows by number.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True on the returned column blocks changes to this cell once a
            ''' row has been added to the table. New, unattached rows can still be filled.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(column, text) with this object attaches a message to this cell,
            ''' and the row's HasErrors then reports True until the error is cleared.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.CanRemove with this object returns False while a constraint, relation or
            ''' expression still depends on the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the returned object controls how WriteXml emits the column. For
            ''' example, MappingType.Attribute writes it as an attribute instead of a child element,
            ''' which changes the XML carried in the diffgram.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' An expression on another column can refer to this one by name, for example
            ''' ExFaceValue * 2. Renaming this column without updating such expressions makes them
            ''' fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Every getter here carries DebuggerNonUserCode, so with Just My Code enabled the
            ''' debugger steps over it instead of stopping inside.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' A column obtained here is only valid for rows of this table instance. After a Copy
            ''' or Clone, use the new table's property to get its own column objects.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As DataColumn
                Get
                    ' The name Expr1 is kept as it is, together with Expr2 and Expr3. Code that
                    ' reads these columns depends on the exact names.
                    Return Me.columnExpr1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' The four link columns qEqtLink, qBndLink, qCshLink and qDerLink are distinct
                    ' from each other. qCshLink1 is a further, separate column.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
