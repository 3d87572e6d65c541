' Builds XML schema information and column access for two row tables nested in the DsProGenFo
' dataset. For FoDORDAVIOTransactionTrnDataTable, GetTypedTableSchema produces a complex type made
' of an open element sequence plus two fixed attributes. As a side effect it adds the dataset's
' own schema to the caller's schema set, unless a byte-for-byte match is already filed under the
' same target namespace. FoDORDAVIOTransactionTrnHstDataTable keeps one private DataColumn field
' per column, exposes each through a read-only property, and offers typed row access by position
' and row-change events. Its three constructors cover plain creation, copying table-level settings
' from an existing DataTable, and deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOTransactionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTransactionTrnRow)
            
            ''' <summary>
            ''' Returns the complex type that XML serialization uses for this table and makes sure
            ''' the DsProGenFo schema is present in xs. The returned type is built the same way
            ''' whatever xs holds; xs only decides whether the dataset schema gets added. If xs is
            ''' Nothing, the Contains call throws NullReferenceException after the type has already
            ''' been built.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type is filled in piece by piece: the wildcards go into the sequence, the
                ' attributes go onto the type, and the sequence is attached as the particle at the
                ' end.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only so its Namespace and serializable schema
                ' can be read; it holds no rows and is not returned.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard admits elements from the XML Schema namespace. MinOccurs of 0
                ' lets them be absent altogether.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model represents an unbounded
                ' maxOccurs, so this particle allows any number of such elements.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates a matched element when a declaration for it is known
                ' and skips it otherwise, so unknown content in these namespaces does not fail
                ' validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace.
                ' MinOccurs is set to 1, and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so content stating a different namespace or
                ' table type name does not match this type. The namespace value is whatever
                ' Namespace the new DsProGenFo instance reports.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This is a literal string naming the TrnDataTable class that owns this method.
                ' Renaming the class without editing this string leaves the two out of step.
                attribute2.FixedValue = "FoDORDAVIOTransactionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The particle is the sequence built above, which holds the XML Schema wildcard
                ' first and the diffgram wildcard second, in that order.
                type.Particle = sequence
                ' The schema returned by GetSchemaSerializable is either matched against xs or
                ' added to it. Its TargetNamespace is the key used both for the lookup and,
                ' indirectly, for the later Add.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs has nothing under that namespace, control goes straight to Add. Otherwise,
                ' each schema filed there is serialized and compared with dsSchema, and a match
                ' returns early so the same schema is not added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the dataset schema, written once. s2 is reused for each
                    ' candidate schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' One target namespace can hold several schemas in an XmlSchemaSet, so the
                        ' loop walks all of them until one passes the comparison.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write. Otherwise bytes left over from a
                            ' longer earlier candidate would trail the new one and inflate its
                            ' length.
                            s2.SetLength(0)
                            ' Both sides go through XmlSchema.Write, so the comparison is between
                            ' two outputs of the same writer.
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter, and only equal-length
                            ' candidates get the byte-by-byte pass. For example, a 1200-byte s1
                            ' checked against a 1180-byte candidate is rejected without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                ' The rewind is required because the Write calls left both streams
                                ' at their end. Without it, s1.Position would already equal
                                ' s1.Length, the loop below would not run, and every equal-length
                                ' candidate would be taken as a match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. AndAlso stops before
                                ' reading once s1 is at its end, and the loop also ends at the
                                ' first pair of bytes that differ. For example, with two 1200-byte
                                ' streams whose bytes at index 40 differ, both reads have already
                                ' advanced, so s1.Position is 41. The check below then sees 41 <>
                                ' 1200 and passes over this candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned,
                                ' and dsSchema is not added to xs.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside Try still runs the Finally block, so
                                    ' both streams are closed on this path as well.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally happens whether the loop returned early, ran out of
                        ' candidates, or threw while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when xs has no schema under the namespace or when none of
                ' its schemas passed the comparison. In the second case, xs then holds dsSchema
                ' alongside the schemas already filed under that target namespace.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths, so a caller cannot tell from the
                ' result whether xs was changed.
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
            ''' Each private field holds one DataColumn of this table and is handed out unchanged by
            ''' the matching Column property below. A field stays Nothing until something in the
            ''' class assigns it, and its getter then returns Nothing.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The order of these declarations does not set the column order of the table. That
            ''' order comes from the sequence in which columns are added to Columns.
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
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' GrossProceed, NetProceed and NetProceedFC are three independent column fields.
            ''' Nothing in this class derives one value from another.
            ''' </summary>
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetProceedFC As Global.System.Data.DataColumn
            
            Private columnSaleCostFC As Global.System.Data.DataColumn
            
            Private columnSaleCostSC As Global.System.Data.DataColumn
            
            Private columnBuyParcelID As Global.System.Data.DataColumn
            
            Private columnYieldRate As Global.System.Data.DataColumn
            
            Private columnAccInt As Global.System.Data.DataColumn
            
            Private columnInterestToMaturity As Global.System.Data.DataColumn
            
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
            
            Private columnUploadFlag As Global.System.Data.DataColumn
            
            Private columnErrDesc As Global.System.Data.DataColumn
            
            Private columnValidationResult As Global.System.Data.DataColumn
            
            Private columnFileCategory As Global.System.Data.DataColumn
            
            Private columnRecordSeq As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This last field follows the same shape as the rest. Adding a column means adding a
            ''' field named column plus the column name, and a getter named the column name plus
            ''' Column.
            ''' </summary>
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named FoDORDAVIOTransactionTrnHst. TableName is set before
            ''' BeginInit, so InitClass runs on a table that already carries its name. BeginInit and
            ''' EndInit bracket InitClass so that DataTable holds back its initialization work until
            ''' EndInit, as ISupportInitialize defines for DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOTransactionTrnHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This Friend constructor copies only table-level settings from an existing DataTable.
            ''' It adds no columns or rows and does not call InitClass, so the new table starts with
            ''' none of the source's data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read without a check, so the source table must belong to a
                ' DataSet; a standalone table makes this line throw NullReferenceException.
                ' CaseSensitive is copied only when the source overrides its dataset's value. When
                ' it is left unset, this table keeps taking CaseSensitive from whichever DataSet
                ' it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal; for example, en-US against en-US copies nothing.
                ' Only a differing name is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule as the two settings above. It is copied only
                ' when it differs from the source dataset's namespace, so an equal value leaves
                ' this table inheriting.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base DataTable constructor restores the table from
            ''' info first, and InitVars runs only afterwards, so anything it reads from the table
            ''' sees the restored state. InitClass is not called on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored DataColumn itself rather than a copy, so changes made through it,
            ''' such as to AllowDBNull or DefaultValue, apply to the table's column. ReadOnly covers
            ''' only the reference: callers cannot substitute another column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Passing this DataColumn to a DataRow indexer reads the value without a lookup by
            ''' name. It also keeps working if the column's ColumnName is later changed, because the
            ''' field refers to the column object, not its name.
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
            ''' The date columns are reached the same way as the rest. The getter applies no
            ''' conversion, and values read through it have whatever type the column's DataType
            ''' declares.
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
            
            ''' <summary>
            ''' If a column is removed from Columns, its field still points to the detached
            ''' DataColumn. Indexing a row of this table with it then throws, because the column no
            ''' longer belongs to the table.
            ''' </summary>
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
            
            ''' <summary>
            ''' The fee columns are separate entries with separate getters. Code that combines them
            ''' has to read each column on its own, since this getter returns a single column.
            ''' </summary>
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
            
            ''' <summary>
            ''' Like every getter here, this one returns Nothing if its field was never assigned.
            ''' Indexing a DataRow with a Nothing column throws rather than returning a default
            ''' value.
            ''' </summary>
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
            ''' This is the last column accessor. Any accessor added later should keep the pairing
            ''' between the field name and the property name so both stay easy to find.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted, because Rows keeps them
            ''' until AcceptChanges. Rows created with NewRow but never added are not counted.
            ''' Browsable(False) hides this property from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows that uses the same zero-based positions Count describes. For
            ''' example, with 3 rows the valid indexes are 0, 1 and 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOTransactionTrnHstRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. A row that is not a
                    ' FoDORDAVIOTransactionTrnHstRow makes CType throw InvalidCastException.
                    Return CType(Me.Rows(index),FoDORDAVIOTransactionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All three row events share one handler delegate type, so a single method can be
            ''' attached to Changing, Changed and Deleting. Declaring them only creates the events;
            ''' a handler runs only when RaiseEvent is called for that event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanging As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Changed is declared separately from Changing, so a subscriber can attach to one
            ''' notification without receiving the other.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowChanged As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting uses the same handler type as the two events above, so a handler written
            ''' for them can be attached here unchanged.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowDeleting As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
