Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettTranRow)
        
        ''' <summary>
        ''' Produces the XML schema type for this table and, as a side effect, may add the data
        ''' set's whole schema to xs. The returned type describes an element with two fixed
        ''' attributes that holds, in order, any number of inline schema elements and then one
        ''' diffgram element. xs gains dsSchema unless the byte comparison below accepts one of the
        ''' schemas it already holds for the same target namespace. A new data set is built on each
        ''' call, so repeated calls produce equal but distinct schema objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type starts empty and is filled in below, with two attributes on the
            ' type itself and the sequence as its particle. It is the value returned on both exit
            ' paths, and it is never added to xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' Items in an XmlSchemaSequence must appear in the order they were added, so the order
            ' of the two Add calls below fixes the element order that instances must follow.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set is built on every call only to read its Namespace and schema, so
            ' each call pays for a full data set construction.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This wildcard matches elements from the XML Schema namespace, which lets an instance
            ' carry its own schema inline ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how an unbounded particle is
            ' expressed, so an inline schema may be absent or repeated.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is available and
            ' skips them otherwise. Instances that carry an inline schema therefore still pass.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' This is added first so that the inline schema elements come before the diffgram
            ' element. Reversing the two Add calls would require the diffgram to come first.
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard matches elements from the DiffGram namespace, the format in
            ' which a data set writes rows together with their change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element must
            ' follow the inline schema.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' A fixed attribute accepts only the given value, so a document whose namespace
            ' attribute holds any other string fails validation against this type.
            attribute1.Name = "namespace"
            ' Fixed to the namespace of a newly built data set, so it changes whenever the data
            ' set's Namespace changes.
            attribute1.FixedValue = ds.Namespace
            ' The attributes are added to the complex type rather than to the sequence. They
            ' therefore belong to the table's own element and not to the wildcard elements inside
            ' it.
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal has to be kept equal to the class name by hand. Renaming the class
            ' without changing it leaves the schema pointing at the old name.
            attribute2.FixedValue = "pLorvoVexSettTranDataTable"
            type.Attributes.Add(attribute2)
            ' The particle is attached after the attributes. Because type is a local object that
            ' nothing reads before it is returned, this order has no effect on the result.
            type.Particle = sequence
            ' dsSchema is the schema of the whole data set, not just of this table. Its
            ' TargetNamespace is the key for the lookup in xs, and it is the object that gets
            ' added when no match is found.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema with this
            ' target namespace. Otherwise the schema is added straight away at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 will hold the serialized data set schema and s2 each candidate in turn. Both
                ' are created before Try so that the Finally block can refer to them on every
                ' path.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    ' schema is reassigned on every pass of the loop, so its Nothing start value
                    ' is never read.
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once, before the loop, so each candidate is
                    ' compared against the same bytes.
                    dsSchema.Write(s1)
                    ' Schemas(namespace) can yield several schemas for one namespace, and each is
                    ' compared in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' Each pass handles one candidate, and the loop stops early only through the
                    ' Return below. When no candidate matches, the loop runs out and control falls
                    ' through past End If to the Add.
                    Do While schemas.MoveNext
                        ' Current is typed Object, and Option Strict On forbids an implicit
                        ' narrowing conversion, so the explicit CType is needed.
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate. Truncating it first stops bytes from a
                        ' longer earlier schema staying behind and skewing the length check.
                        s2.SetLength(0)
                        ' Both schemas go through the same Write overload, so the test compares
                        ' serialized text rather than object identity. Two separate XmlSchema
                        ' objects whose output matches are treated as the same schema.
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading a single byte.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves each stream positioned at its end. Without these two
                            ' rewinds the loop below would stop at once, because s1.Position would
                            ' already equal s1.Length, and every candidate of equal length would
                            ' look like a match.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of bytes that
                            ' differ or when s1 is used up. Each ReadByte moves the position
                            ' forward even on the byte that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Running out of s1 is read as a match. Take two 5-byte streams that
                            ' differ at index 2: bytes 0 and 1 match, the third pair of reads
                            ' compares unequal with the position now at 3, and the loop stops.
                            ' Since 3 is not 5, this candidate is skipped and the next one is
                            ' tried.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips the Add below, so a schema already held in
                                ' xs is not registered a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return above and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        ' Both streams are assigned before Try is entered, so neither Nothing test
                        ' can come out false here. The checks only guard the Close calls.
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        ' s2 is closed even when no candidate was ever written into it, because it
                        ' exists from the moment the method reaches the Try.
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has this target namespace, or when none of them passed
            ' the comparison above.
            xs.Add(dsSchema)
            ' The same type object is returned from both exits. The two paths differ only in
            ' whether xs gained dsSchema.
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Each field backs one of the ...Column properties below, and those properties return the
        ''' field as it is. Before the constructors have run InitClass or InitVars, the properties
        ''' return Nothing.
        ''' </summary>
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field, like the others here, is Private, so only code inside the class can assign
        ''' it. Outside code reaches it through HistoryDateColumn.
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
        
        ''' <summary>
        ''' From here on the columns hold product details joined to each position. The Sec_ prefix
        ''' keeps qStockCode, qProductType, qIntSector, KeyInDate and KeyInBy apart from the
        ''' position columns of the same name.
        ''' </summary>
        Private columnSec_qStockCode As Global.System.Data.DataColumn
        
        Private columnqEqtLink As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnqCshLink As Global.System.Data.DataColumn
        
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSec_qProductType As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqKLSESector As Global.System.Data.DataColumn
        
        Private columnSec_qIntSector As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnLowCostMV As Global.System.Data.DataColumn
        
        Private columnListedFlag As Global.System.Data.DataColumn
        
        Private columnIslamicFlag As Global.System.Data.DataColumn
        
        Private columnSec_KeyInDate As Global.System.Data.DataColumn
        
        Private columnSec_KeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The DEV_, BND_, EQT_ and CSH_ prefixes group columns by product kind. They keep
        ''' DEV_MaturityDate, BND_MaturityDate, BND_LCD and BND_NCD distinct from the position's own
        ''' MaturityDate, LCD and NCD columns.
        ''' </summary>
        Private columnDEV_qDerType As Global.System.Data.DataColumn
        
        Private columnDEV_CPCode As Global.System.Data.DataColumn
        
        Private columnDEV_Exchange As Global.System.Data.DataColumn
        
        Private columnDEV_MaturityDate As Global.System.Data.DataColumn
        
        Private columnDEV_DerTypeDescription As Global.System.Data.DataColumn
        
        Private columnBND_qRank As Global.System.Data.DataColumn
        
        Private columnBND_SingleIssue As Global.System.Data.DataColumn
        
        Private columnBND_Frequency As Global.System.Data.DataColumn
        
        Private columnBND_Coupon As Global.System.Data.DataColumn
        
        Private columnBND_MaturityDate As Global.System.Data.DataColumn
        
        Private columnBND_ExcelBasis As Global.System.Data.DataColumn
        
        Private columnBND_HolBasis As Global.System.Data.DataColumn
        
        Private columnBND_Spread As Global.System.Data.DataColumn
        
        Private columnBND_LCDAdj As Global.System.Data.DataColumn
        
        Private columnBND_NCDAdj As Global.System.Data.DataColumn
        
        Private columnBND_LCD As Global.System.Data.DataColumn
        
        Private columnBND_NCD As Global.System.Data.DataColumn
        
        Private columnBND_MaturityDate4NCD As Global.System.Data.DataColumn
        
        Private columnBND_qBondType As Global.System.Data.DataColumn
        
        Private columnBND_SpecialValuation As Global.System.Data.DataColumn
        
        Private columnBND_CreditScore As Global.System.Data.DataColumn
        
        Private columnBND_Term As Global.System.Data.DataColumn
        
        Private columnBND_SecuredFlag As Global.System.Data.DataColumn
        
        Private columnEQT_PaidUpCapital As Global.System.Data.DataColumn
        
        Private columnEQT_UnitTrust As Global.System.Data.DataColumn
        
        Private columnCSH_qCPCode As Global.System.Data.DataColumn
        
        Private columnCSH_qCshType As Global.System.Data.DataColumn
        
        Private columnCSH_ForeignBnk As Global.System.Data.DataColumn
        
        Private columnCSH_Basis As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a ready table with its full column set. Of the three constructors, only this one
        ''' calls InitClass. The serialization constructor calls InitVars instead, and the Friend
        ''' one calls neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' MyBase.New must be the first statement of a VB constructor, so the base table exists
            ' before TableName or any column is touched.
            MyBase.New
            ' The table name is what ties this table to its element when the data set reads or
            ' writes XML. Rows stored under any other name will not land in this table.
            Me.TableName = "pLorvoVexPositionMstHstSelectMstNProdDetail"
            ' BeginInit and EndInit bracket InitClass, so work that depends on the full column set
            ' is held back until every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and table-level settings from an existing DataTable but adds no columns,
        ''' rows or constraints. Being Friend, it can be called only from within the same assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' TableName is copied without a condition because each table carries its own name, and
            ' that name is never inherited from the data set.
            Me.TableName = table.TableName
            ' table.DataSet is dereferenced without a check, so the table passed in must already
            ' belong to a data set or a NullReferenceException is thrown.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set. Values the source merely inherits are left for this
                ' table to inherit as well.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which compares culture names rather than
            ' object references.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' For example, if the source table never set its own Locale, both ToString results
                ' give the data set's culture name. The test is then false and this table keeps
                ' inheriting.
                Me.Locale = table.Locale
            End If
            ' Assigning Namespace would pin it on this table, so it would no longer follow later
            ' changes to the owning data set's Namespace. The inequality test avoids pinning a
            ' value that the source only inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no data set level value to inherit, so they are
            ' always copied.
            Me.Prefix = table.Prefix
            ' MinimumCapacity sets how many rows the table reserves space for up front. For
            ' example, a source with MinimumCapacity 200 makes this table reserve room for 200
            ' rows before any is added.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table from serialized data. The base constructor restores it from info, and
        ''' InitVars runs only after that, since VB requires MyBase.New to be the constructor's
        ''' first statement.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The ...Column properties return the DataColumn objects themselves, not row values. They
        ''' suit column lookups, expressions and indexing a row by column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the stored field without any check, so callers see Nothing if the table
                ' was built by the Friend constructor.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                ' row(column) with this object returns Object. Under Option Strict On, the value
                ' needs an explicit conversion such as CType before it can be used as its real
                ' type.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                ' The property has a Get and no Set, so callers cannot swap in a different
                ' DataColumn. The column's own settings can still be changed through the object it
                ' returns.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                ' The returned reference is the stored object itself. Changes to its settings,
                ' such as AllowDBNull or DefaultValue, are therefore seen by every later caller of
                ' this property.
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                ' DebuggerNonUserCode makes the debugger step over this getter instead of stopping
                ' inside it. Stepping into a column access therefore goes straight back to the
                ' caller.
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                ' DataColumn.Ordinal on the returned object gives the column's position in its
                ' table, for use where an index is wanted rather than an object.
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                ' Filter and sort strings for Select or a DataView take column names, not objects.
                ' Building them from this property's ColumnName keeps them in step with the
                ' column.
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' The returned column can fetch the value a row held before it was edited, through
                ' row(column, DataRowVersion.Original), as long as the row has that version.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                ' row.IsNull(column) with this object tests for a database null in this field.
                ' Reading the value directly gives DBNull.Value, not Nothing, when the field is
                ' null.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                ' Holding the returned column in a local variable before a loop over many rows
                ' avoids calling this property once per row, although each call only returns a
                ' field.
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                ' The same object can be placed in a DataColumn array for a PrimaryKey, a
                ' UniqueConstraint or a DataRelation, since all of these take column objects.
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                ' DataColumn.DataType on the returned object tells which .NET type a non-null
                ' value in this column has, and so which conversion a reader needs.
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                ' A column's Expression string refers to other columns by name. An expression that
                ' uses this column must therefore quote its ColumnName instead of passing the
                ' object.
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                ' DataColumn.Table on the returned object gives the table it was added to, or
                ' Nothing if it has not been added to any table.
                Return Me.columnDevCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                ' Setting ReadOnly on the returned column makes later edits to that field throw in
                ' every row of the table. It is a table-wide switch, not a per-row one.
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                ' MaxLength on the returned column applies only to text columns and is ignored for
                ' other data types.
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                ' DataTable.Compute takes an aggregate expression string, so a sum over this
                ' column needs its ColumnName inside the string, as in Sum(name), not the object
                ' itself.
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                ' Comparing two DataColumn references with Is tells whether they are the same
                ' column. Two columns with equal names in different tables are still different
                ' objects.
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                ' Columns.IndexOf called with this object returns its position in the table, or -1
                ' when the column is not in that table's collection.
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
            Get
                ' AllowDBNull on the returned column decides whether a row can hold DBNull.Value
                ' here. When it is False, putting a null into this field throws.
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                ' DefaultValue on the returned column is filled into new rows created after it is
                ' set. Rows that already exist keep their values.
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                ' ColumnName on the returned object can be changed at run time. The field and this
                ' property keep pointing at the same object, so code that uses the property is not
                ' affected.
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                ' The column's Caption is separate from ColumnName, so a display label can be
                ' changed without touching the expressions or filters that use the name.
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                ' ColumnMapping on the returned column decides whether it is written to XML as an
                ' element, as an attribute, as simple content, or not at all.
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                ' Setting an Expression on a column makes its values computed and read-only in
                ' rows. Doing so on this column would turn stored data into derived data.
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
            Get
                ' Setting Unique to True on the returned column adds a UniqueConstraint to the
                ' table. After that, any change that leaves a duplicate value in this column
                ' throws.
                Return Me.columnValGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                ' Row values for this column are read through the row's indexer. This property on
                ' its own never touches a row.
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
            Get
                ' DateTimeMode on the returned column applies only when its DataType is DateTime,
                ' and it governs how time zone information is kept when the data is serialized.
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                ' A ColumnChanging handler on the table receives the changed column in its event
                ' arguments. Comparing that column with this property using Is picks out changes
                ' to this field.
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                ' GetChanges copies the changed rows into a new table whose columns are different
                ' objects. This property's column therefore cannot index rows of that copy, and
                ' the copy's rows must be indexed by name or through the copy's own columns.
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                ' Binding a grid or another control to the table uses column names as data
                ' members, so binding code refers to the name and not to this object.
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                ' The same holds for Copy and Clone: a column object belongs to one table, so rows
                ' from a copy must be indexed through the copy's own columns.
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                ' SetOrdinal on the returned column moves it to another position in the table.
                ' That changes access by index but not access through this object.
                Return Me.columnDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                ' DataColumn.Prefix and Namespace on this column affect only how it is written to
                ' and read from XML, not how rows store the value.
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                ' row.SetColumnError and row.GetColumnError take this object to attach or read an
                ' error text on one field of one row.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                ' ExtendedProperties on the returned column can hold extra settings keyed by name.
                ' They travel with the column object but do not affect row values.
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                ' AutoIncrement on the returned column makes each new row get the next number,
                ' with the start and interval taken from AutoIncrementSeed and AutoIncrementStep.
                Return Me.columnBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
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
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                ' row(column, DataRowVersion.Proposed) reads a value only while an edit opened by
                ' BeginEdit is still pending. Outside such an edit the call throws.
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                ' When rows are merged in from another table, columns are matched by name, not by
                ' object, so this property plays no part in that matching.
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                ' DataView.ToTable takes column names, not objects, so a narrowed copy of this
                ' table has to be requested by ColumnName.
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                ' Every ...Column property here has this shape: a single Get that returns one
                ' Private field and does nothing else.
                Return Me.columniDelta
            End Get
        End Property
        
        ''' <summary>
        ''' The four events share one handler type for change and delete notifications. The ...ing
        ''' events match the base table's notifications sent before a row changes or is deleted, and
        ''' the ...ed events match the ones sent afterwards.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanging As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' In a Changed handler the row already holds its new values. row(column,
        ''' DataRowVersion.Original) still returns the earlier ones until AcceptChanges is called,
        ''' provided the row had an original version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted are separate from Changing and Changed. A handler that must see
        ''' every row modification has to subscribe to both pairs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleting As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
        ''' <summary>
        ''' In a Deleted handler the row's current values can no longer be read, and trying throws
        ''' DeletedRowInaccessibleException. Any values the handler needs must be read with
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectMstNProdDetailRowDeleted As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
