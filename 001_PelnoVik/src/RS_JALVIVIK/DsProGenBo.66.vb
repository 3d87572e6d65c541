' Describes one table of the DsProGenBo DataSet as an XML schema type, and gives named access to
' the columns of a second table. GetTypedTableSchema builds a complex type whose content is a lax
' wildcard for XML Schema elements followed by one diffgram element. It tags that type with the
' DataSet namespace and the table type name. It also adds the DataSet's own schema to the caller's
' schema set, unless a copy whose bytes compare as equal is already registered there. The
' pvLorvoVexPositionTrnGetTrnMstExt table can be built three ways: fresh, by naming itself and
' running InitClass between BeginInit and EndInit; from the settings of an existing table; or from
' serialized data followed by InitVars. Each of its column properties hands back the DataColumn
' held in a matching field.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Returns the schema type for v_LorvoVexPositionTrnDataTable and may, as a side
            ''' effect, add the whole DsProGenBo schema to xs. The same type object is returned on
            ''' both paths, so a first call and a repeated call differ only in whether xs grows.
            ''' DebuggerNonUserCode makes the debugger step over this body.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned type declares no elements of its own. Its content is the wildcard
                ' sequence built below, and its identity comes only from the two fixed attributes
                ' added to it.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo instance is created only to read its Namespace and its
                ' serializable schema. It is neither returned nor stored.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: any number of elements from the XML Schema namespace. MinOccurs
                ' 0 lets them be absent, MaxOccurs Decimal.MaxValue is how the schema object model
                ' expresses unbounded, and Lax validates an element only when a declaration for it
                ' is available.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace. MinOccurs is 1
                ' and MaxOccurs keeps its default of 1. Because it is added after any1, it must
                ' come after any schema elements in a document.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so an instance of this type can hold only
                ' the DataSet's namespace and the exact table type name given here.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached once both wildcards are in it. The order of its Items
                ' is the order in which the elements must appear.
                type.Particle = sequence
                ' The DataSet schema obtained here is what gets compared or added below. Its
                ' TargetNamespace decides whether xs could already hold an equal copy.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this namespace, the comparison is skipped entirely
                ' and the schema is added at the end. When it does, a matching copy must be found
                ' for the add to be skipped.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized candidate schema, and s2 is reused for each schema
                    ' already in xs. Both are closed in Finally, whether the loop returns early,
                    ' finishes or throws.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Several schemas may be registered for one target namespace, so each one
                        ' is written out and compared in turn until one matches.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before every write, so bytes left from an
                            ' earlier, longer schema cannot trail the current one and distort the
                            ' length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a schema of a different size is
                            ' passed over without reading a single byte. Example: a 500-byte s1
                            ' against a 480-byte s2 moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so they are
                                ' rewound before the byte walk starts.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream, and the loop stops at
                                ' the first unequal pair or when s1 is exhausted. The body is
                                ' empty because ReadByte itself advances both positions. Example:
                                ' with two 500-byte streams that first differ at byte 10, the read
                                ' of that pair moves s1.Position to 11 and ends the loop.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 at its end is treated as a match: the type is
                                ' returned and xs is left unchanged. In the example above, the
                                ' position is 11, not 500, so the outer loop goes on to the next
                                ' registered schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Nothing checks guard each Close, although both streams are created
                        ' before the Try block is entered.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace, or when none of the registered
                ' ones matched. In the second case xs then holds more than one schema with this
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
            
            ''' <summary>
            ''' Builds an empty table. The name is fixed here and not taken from any source, so
            ''' every instance made through this constructor is called
            ''' pvLorvoVexPositionTrnGetTrnMstExt.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionTrnGetTrnMstExt"
                ' BeginInit keeps the table in initialization mode until EndInit, so the setup
                ' done by InitClass is completed as one batch when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable. Columns, rows and
            ''' constraints of table are not copied by this constructor. Friend limits callers to
            ''' the same assembly. Precondition: table.DataSet must be set, because each of the
            ''' first three checks reads a property of it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when table's value differs
                ' from its DataSet's value. When they are equal, this table keeps its own default
                ' setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString result, which is the culture name. Two
                ' CultureInfo objects for the same culture therefore count as equal, and nothing
                ' is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet. MinimumCapacity sets how many rows are allocated up front, not a limit
                ' on how many the table can hold.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor. The base constructor restores the table from info, and
            ''' InitVars then runs. Unlike the public parameterless constructor, this one does not
            ''' call InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' Order matters here: InitVars has to follow MyBase.New(info, context), because
                ' only after that call does the table hold the deserialized content.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every column accessor in this class follows the same pattern. It returns the
            ''' DataColumn held in its field directly, with no lookup by name, so it gives Nothing
            ''' if that field has never been assigned. The returned object can index a row, as in
            ''' row(table.qEventTrxIDColumn), which avoids typing column-name strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' The column is returned by reference. Changing one of its properties, such as Caption
            ''' or AllowDBNull, changes the table itself; ReadOnly only stops the field from being
            ''' replaced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' The property name drops the column prefix used by the field, so RemarksColumn
            ''' returns columnRemarks. Other accessors keep their q or f prefixes, as in
            ''' qProductTypeColumn.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  SettleIDColumn() As DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  SettleGroupColumn() As DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qVoucherIDColumn() As DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  MasterBuyIDColumn() As DataColumn
                Get
                    Return Me.columnMasterBuyID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qTranMethodColumn() As DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qCDSAccColumn() As DataColumn
                Get
                    Return Me.columnqCDSAcc
                End Get
            End Property
            
            ''' <summary>
            ''' TradeDateColumn, ValueDateColumn, PayDateColumn, MaturityDateColumn, AccDateColumn
            ''' and RevDateColumn each return a separate field. Nothing in this class relates their
            ''' values to one another.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  RevDateColumn() As DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' The price and yield accessors (TranPrice, fTranRefPrice, WSPrice, WSYTM) only expose
            ''' columns. No rounding, conversion or range check is applied on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  fTranRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  WSPriceColumn() As DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  WSYTMColumn() As DataColumn
                Get
                    Return Me.columnWSYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  WSProfitColumn() As DataColumn
                Get
                    Return Me.columnWSProfit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  WSSettledValueColumn() As DataColumn
                Get
                    Return Me.columnWSSettledValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  ContractNoteColumn() As DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            ''' <summary>
            ''' This accessor returns the column unchanged. None of these accessors performs any
            ''' conversion between amounts, including CostSC and CostFC below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranYTMColumn() As DataColumn
                Get
                    Return Me.columnTranYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  CummFVColumn() As DataColumn
                Get
                    Return Me.columnCummFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  CummCostColumn() As DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            ''' <summary>
            ''' TranSCControlColumn and AccSCControlColumn return two distinct fields, so the two
            ''' columns can be read and set on a row independently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranSCControlColumn() As DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccSCControlColumn() As DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccSCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranProceedColumn() As DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccProceedColumn() As DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Tran and Acc accessors come in pairs here, such as TranProceed with AccProceed,
            ''' TranIncome with AccTI and TranGains with AccGain. Each property returns its own
            ''' field, so the two columns of a pair are separate objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranBuyCapitalColumn() As DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccCapitalColumn() As DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranIncomeColumn() As DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccTIColumn() As DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranGainsColumn() As DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccGainColumn() As DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranPreAcqColumn() As DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccPreAcqColumn() As DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccExpensesColumn() As DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  TranFXGnLColumn() As DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  AccFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' Last accessor in the class. Like every one above, it returns whatever its field
            ''' currently holds, and it has no setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property  MarriedDealColumn() As DataColumn
                Get
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
