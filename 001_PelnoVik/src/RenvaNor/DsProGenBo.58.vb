' Supplies XML schema support for one typed table of the DsProGenBo dataset and defines a second
' typed table, pLorvoVexSettTranDataTable, whose read-only properties expose its columns.
' GetTypedTableSchema builds a complex type that describes the table for XML serialization. It
' also registers the dataset's schema in a caller's XmlSchemaSet, but skips this when a
' byte-identical copy is already there, so repeated calls do not add the same schema again.
' pLorvoVexSettTranDataTable can be created three ways: empty, with settings copied from an
' existing untyped table, or by deserialization. Callers then reach its columns through typed
' properties and subscribe to its four row events.
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
        
        ''' <summary>
        ''' Returns a complex type that describes this table for XML serialization. The type holds a
        ''' sequence of optional XML Schema namespace elements followed by one diffgram element,
        ''' plus two fixed attributes that give the dataset namespace and the table type name. As a
        ''' side effect it makes sure xs contains the dataset's own schema. The schema is added only
        ''' when no schema with the same target namespace and identical serialized bytes is already
        ''' there. This keeps calls for several tables of one dataset from each adding their own
        ''' copy of that schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A temporary dataset instance, used only to read its Namespace for the fixed
            ' attribute and to get its schema further down; no data is ever loaded into it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, so schema markup
            ' can come before the table data in the same document.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In XmlSchemaParticle, Decimal.MaxValue means an unbounded maxOccurs. Together with
            ' MinOccurs 0 this makes the wildcard accept anywhere from zero to any number of
            ' elements.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates an element only when a schema for it is known and otherwise
            ' accepts it unchecked, so unknown content does not make the type reject a document.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard needs exactly one diffgram element: MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1. Lax processing is used again so diffgram content is not
            ' rejected just because no schema for it is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means a reader must find exactly this value. Because it is read from the
            ' dataset instance, the attribute always matches the namespace the dataset itself
            ' reports.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table type name is a literal string here. If the class is renamed and this
            ' string is not changed, the schema keeps naming the old type.
            attribute2.FixedValue = "pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the dataset's full schema. Its TargetNamespace is the
            ' key used to look for an existing copy in xs.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already has a schema under this target
            ' namespace. When it has none, execution goes straight to xs.Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the serialized dataset schema once. s2 is reused as scratch space
                ' for each candidate schema found in xs.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace in an XmlSchemaSet, so every
                    ' one of them is tried until an identical one is found.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write stops bytes from a longer earlier
                        ' candidate from trailing after a shorter one. Without it, the length test
                        ' and the byte loop would compare stale data.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap precondition, because schemas of different sizes
                        ' cannot be byte-identical. For example, a 1200-byte s1 compared with a
                        ' 1180-byte candidate skips the byte loop and moves on to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step, one byte each per pass.
                            ' The loop stops at the first mismatch or at the end of s1. ReadByte
                            ' has already advanced both streams when a comparison fails. So a
                            ' mismatch at byte index 37 leaves s1.Position at 38, still short of
                            ' s1.Length, and that candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position equal to the length means every byte matched, so an
                            ' identical schema is already registered. Returning here skips xs.Add,
                            ' and the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally runs on every way out of the Try, including the early Return and any
                    ' exception thrown by Write, so the memory streams are closed in each case.
                    ' The Nothing checks guard both Close calls.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Execution reaches this point in two cases: xs had no schema under this namespace, or
            ' every schema it had there differed in length or bytes from dsSchema. In both cases
            ' the dataset schema is added to xs.
            xs.Add(dsSchema)
            ' The same complex type object is returned whether or not xs was changed, so the
            ' result does not tell the caller whether a schema was added.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexSettTranDataTable
        Inherits TypedTableBase(Of pLorvoVexSettTranRow)
        
        ''' <summary>
        ''' Public constructor for a new, empty table. The class is marked Serializable and names
        ''' GetTypedTableSchema as its XML schema provider. TableName is set first. InitClass then
        ''' runs between BeginInit and EndInit, so whatever setup it performs is applied as one
        ''' initialization rather than step by step. Leaving out EndInit would keep the table in
        ''' initialization mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexSettTran"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates a table of this type that takes its table-level settings from an existing table;
        ''' rows are not copied. The source table must belong to a DataSet, because the comparisons
        ''' below read table.DataSet without a null check. A standalone table raises a
        ''' NullReferenceException at the first comparison.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. When the values match, nothing is set, and this table keeps
            ' following the dataset it belongs to instead of holding an explicit copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. Two culture objects for the same
            ' culture, for example both "en-US", count as equal, so nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are not compared with any dataset-level value. They are
            ' copied unconditionally, so the new table always matches the source in both.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor, used when an instance is rebuilt from a SerializationInfo.
        ''' The base constructor restores the table's contents first. InitVars runs only afterwards,
        ''' so anything it reads from the table's columns is already in place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn held in its matching field, with no lookup
        ''' by name and no null check, and gives the same instance on every call. Callers can use
        ''' these objects to index rows, in IsNull tests, or to read ColumnName when building Select
        ''' and Sort strings, which avoids hard-coded column-name strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As DataColumn
            Get
                Return Me.columnqSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubSettleIDColumn() As DataColumn
            Get
                Return Me.columnqSubSettleID
            End Get
        End Property
        
        ''' <summary>
        ''' The property gives the column but not its type. Read DataType on the returned object
        ''' before treating its values as dates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' The returned DataColumn is a reference to the object in the field, not a copy. Changing
        ''' its properties, such as Caption or AllowDBNull, therefore affects that column for every
        ''' row and every other caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankedAmtColumn() As DataColumn
            Get
                Return Me.columnBankedAmt
            End Get
        End Property
        
        ''' <summary>
        ''' The amount and GL accessors come in pairs: BankedAmt with BankGL, SettleAmt with
        ''' SettleGL, FXGainsAmt with FXGainsGL, FCSettAmt with FCSettGL, and FCSettCostAmt with
        ''' FCSettCostGL. Each pair is two independent columns, and nothing in this class keeps
        ''' their values consistent with each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankGLColumn() As DataColumn
            Get
                Return Me.columnBankGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGLColumn() As DataColumn
            Get
                Return Me.columnSettleGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsAmtColumn() As DataColumn
            Get
                Return Me.columnFXGainsAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsGLColumn() As DataColumn
            Get
                Return Me.columnFXGainsGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettAmtColumn() As DataColumn
            Get
                Return Me.columnFCSettAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettGLColumn() As DataColumn
            Get
                Return Me.columnFCSettGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettCostAmtColumn() As DataColumn
            Get
                Return Me.columnFCSettCostAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettCostGLColumn() As DataColumn
            Get
                Return Me.columnFCSettCostGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' Exposing this column does not change which rows the table holds or returns. Any
        ''' filtering on the flag is up to the caller, for example through a Select expression built
        ''' from this column's ColumnName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundAdjColumn() As DataColumn
            Get
                Return Me.columnRoundAdj
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are plain column accessors. This class fills in neither of them,
        ''' so whatever code adds or changes a row must set them if they are needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        ''' <summary>
        ''' SettleID is a different column, with its own field, from qSettleID above. Picking the
        ''' wrong one of the two accessors still compiles but reads a different value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        ''' <summary>
        ''' qVoucherID and VoucherNo are two separate columns reached through separate fields. A
        ''' value written through one accessor's column is not reflected in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVoucherIDColumn() As DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MasterBuyIDColumn() As DataColumn
            Get
                Return Me.columnMasterBuyID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDate, ValueDate, PayDate and MaturityDate each have their own column. The order in
        ''' which these properties appear has no effect on how the columns are indexed or stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' TranPrice and fTranRefPrice are separate columns. The lowercase f prefix is part of the
        ''' property name as declared and must be used exactly as written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fTranRefPriceColumn() As DataColumn
            Get
                Return Me.columnfTranRefPrice
            End Get
        End Property
        
        ''' <summary>
        ''' WSPrice, WSYTM, WSProfit and WSSettledValue form a group of separate columns. The class
        ''' shown neither reads nor writes them, so callers are responsible for their contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As DataColumn
            Get
                Return Me.columnWSPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As DataColumn
            Get
                Return Me.columnWSYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As DataColumn
            Get
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this returns the column object only. Reading a value still
        ''' goes through a row, and a null-valued cell comes back as DBNull rather than Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranYTMColumn() As DataColumn
            Get
                Return Me.columnTranYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummFVColumn() As DataColumn
            Get
                Return Me.columnCummFV
            End Get
        End Property
        
        ''' <summary>
        ''' CostSC, CostFC and CummCost are separate columns. This class keeps no running total
        ''' across rows, so any cumulative figure must be computed and stored by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummCostColumn() As DataColumn
            Get
                Return Me.columnCummCost
            End Get
        End Property
        
        ''' <summary>
        ''' SCGrossProceed and SCNetProceed are read through separate accessors and fields. Using
        ''' one in place of the other compiles without complaint because both return DataColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        ''' <summary>
        ''' TranSCControl and AccSCControl are distinct columns with distinct fields, so each has to
        ''' be addressed through its own property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranSCControlColumn() As DataColumn
            Get
                Return Me.columnTranSCControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCControlColumn() As DataColumn
            Get
                Return Me.columnAccSCControl
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last column accessor declared here. Any column added to the table also needs
        ''' its own field and property of this form before callers can reach it in this typed way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Row events typed to this table's row class. Changing and Deleting are for handlers that
        ''' need to act before a change is applied, and Changed and Deleted are for handlers that
        ''' act after it. All four share pLorvoVexSettTranRowChangeEventHandler, so one handler method
        ''' can serve any of them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettTranRowChanging As pLorvoVexSettTranRowChangeEventHandler
        
        ''' <summary>
        ''' Paired with pLorvoVexSettTranRowChanging. A handler that needs both the state before and
        ''' after a change should subscribe to both events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettTranRowChanged As pLorvoVexSettTranRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row of this table is deleted, while its current values can still be read
        ''' normally. This is the point to capture anything a Deleted handler will need, since the
        ''' row's usual values are no longer readable once it is deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettTranRowDeleting As pLorvoVexSettTranRowChangeEventHandler
        
        ''' <summary>
        ''' Paired with pLorvoVexSettTranRowDeleting. After deletion, a handler should not read field
        ''' values from the row in the usual way, because a DataRow in the Deleted state only
        ''' exposes its original version.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexSettTranRowDeleted As pLorvoVexSettTranRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
