' Defines two typed DataTable classes nested in the DsProGenBo DataSet: the first supplies an XML
' schema for serializers, and pLorvoVexSettTranDataTable keeps its columns in private DataColumn
' fields exposed through read-only properties. When a serializer asks for a schema,
' GetTypedTableSchema builds a small wrapper complex type and adds the full DataSet schema to the
' caller's XmlSchemaSet only if no byte-identical schema with the same target namespace is already
' there. The settlement table can be built empty, built from another DataTable's settings, or
' rebuilt from serialized data. It also declares four row events typed to its own handler
' delegate. Option Strict Off lets implicit narrowing conversions and late-bound calls compile
' anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Schema provider used during XML serialization. It returns a complex type that
            ''' describes the table indirectly: any XML Schema content, then a required diffgram
            ''' element, plus two fixed attributes naming the DataSet namespace and this table's
            ''' type. As a side effect it may add the whole DataSet schema to xs. The caller owns
            ''' xs, and xs must not be Nothing, because it is read at the Contains check before
            ''' anything else touches it. Calling this repeatedly with the same set is harmless,
            ''' because the comparison further down keeps a byte-identical schema from being added
            ''' twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The returned type gets no Name, so it is anonymous. Its contents come entirely
                ' from the sequence and the two attributes built below.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenBo instance. It is the only source of the DataSet namespace
                ' and of the serializable schema used below, so every call pays the cost of
                ' constructing a full DataSet.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: any element from the XML Schema namespace, so an inline schema
                ' may precede the data when the table is written.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the inline schema optional. MaxOccurs set to Decimal.MaxValue
                ' is how the XmlSchema object model expresses "unbounded".
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the matched elements only when a schema for them is
                ' available, and otherwise accepts them without complaint.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: an element from the diffgram namespace. With MinOccurs 1 and
                ' MaxOccurs left at its default of 1, exactly one is expected after the optional
                ' schema elements.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed-value attributes pin the serialized form to this DataSet and this table
                ' type. A document carrying different values for them does not validate against
                ' this type.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Taken from the freshly constructed DataSet, so this fixed value changes if the
                ' DataSet's Namespace default changes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Must match the class name exactly. Renaming the class without changing this
                ' literal leaves the fixed value pointing at a type that no longer exists.
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are in it, so the order in
                ' the type is schema first, then diffgram.
                type.Particle = sequence
                ' GetSchemaSerializable yields the whole DataSet schema. Its TargetNamespace is
                ' the key used to look for a copy that is already registered.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If the set has no schema under that namespace, the comparison is skipped and the
                ' schema is added directly. If one or more are present, each is compared byte for
                ' byte before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are created before the Try, so both are always non-Nothing when
                    ' the Finally block runs.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' written into s2 and compared against it.
                        dsSchema.Write(s1)
                        ' Schemas(namespace) can hold several schemas, because XmlSchemaSet allows
                        ' more than one per target namespace. Every candidate is tried until one
                        ' matches.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 also moves its position back to zero. The next
                            ' candidate is therefore written from the start, and no bytes from an
                            ' earlier, longer candidate remain to spoil the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter. For example, if s1 holds 4,000 bytes
                            ' and a candidate serializes to 3,998, the candidate is rejected
                            ' without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams must be rewound, because writing left their
                                ' positions at the end. Without this, the read loop would start at
                                ' the end and immediately treat any equal-length schemas as
                                ' identical.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams one byte per step and stops
                                ' either at the first differing byte or when s1 is exhausted.
                                ' Testing the position first keeps ReadByte from being called past
                                ' the end. The loop body is empty because all the work happens in
                                ' the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' with 4,000 bytes and a mismatch at byte 1,200, the position
                                ' stops at 1,201 and the next candidate is tried. With no
                                ' mismatch, the position reaches 4,000 and the method returns
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    ' The early return is still inside the Try, so the Finally
                                    ' block closes both streams before control leaves.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both streams whether the method returns
                        ' early, falls through, or an exception escapes from schema writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate was byte-identical. In the
                ' second case, the set ends up holding two different schemas for one target
                ' namespace, and XmlSchemaSet may reject them when it compiles if their
                ' definitions clash.
                xs.Add(dsSchema)
                ' The same wrapper type is returned on both paths. Only the side effect on xs
                ' differs.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' Each column field is read back by one matching read-only property. A field holds
            ''' Nothing until it is assigned, and so does the property that returns it.
            ''' </summary>
            Private columnqSettleID As DataColumn
            
            Private columnqSubSettleID As DataColumn
            
            ''' <summary>
            ''' The date-named fields sit in two groups, here and from TradeDate to MaturityDate.
            ''' Nothing in this class links them or checks their order.
            ''' </summary>
            Private columnSettleDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqPaymentModeID As DataColumn
            
            Private columnSettleBankAcc As DataColumn
            
            ''' <summary>
            ''' Amount fields here are paired with a following field whose name ends in GL:
            ''' BankedAmt with BankGL, SettleAmt with SettleGL, and so on through FCSettCost. The
            ''' pairing is by name only. This class enforces no relation between the two.
            ''' </summary>
            Private columnBankedAmt As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnSettleAmt As DataColumn
            
            Private columnSettleGL As DataColumn
            
            Private columnFXGainsAmt As DataColumn
            
            Private columnFXGainsGL As DataColumn
            
            Private columnFCSettAmt As DataColumn
            
            Private columnFCSettGL As DataColumn
            
            Private columnFCSettCostAmt As DataColumn
            
            Private columnFCSettCostGL As DataColumn
            
            Private columnPaymentRef As DataColumn
            
            Private columnVoucherNo As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            ''' <summary>
            ''' ReversalFlag and RoundAdj, like every other column here, are plain DataColumn
            ''' references. Any type or default they carry belongs to the column object, not to this
            ''' field.
            ''' </summary>
            Private columnReversalFlag As DataColumn
            
            Private columnRoundAdj As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' SettleID exists alongside qSettleID and qSubSettleID. These are three distinct
            ''' columns, so code should pick the property by its exact name rather than assume they
            ''' are interchangeable.
            ''' </summary>
            Private columnSettleID As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            Private columnqVoucherID As DataColumn
            
            Private columnMasterBuyID As DataColumn
            
            Private columnqTranMethod As DataColumn
            
            Private columnqCDSAcc As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnTranPrice As DataColumn
            
            ''' <summary>
            ''' The lowercase f prefix differs from the q prefix used by other fields. It is kept as
            ''' is, because the property name fTranRefPriceColumn is built from it.
            ''' </summary>
            Private columnfTranRefPrice As DataColumn
            
            Private columnWSPrice As DataColumn
            
            Private columnWSYTM As DataColumn
            
            Private columnWSProfit As DataColumn
            
            Private columnWSSettledValue As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnContractNote As DataColumn
            
            ''' <summary>
            ''' The remaining fields through SCNetProceed follow the same one-field, one-property
            ''' pattern. Adding a column means adding both and keeping the names aligned.
            ''' </summary>
            Private columnExchgRateSF As DataColumn
            
            Private columnTranYTM As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCummFV As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCummCost As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnTranSCControl As DataColumn
            
            Private columnAccSCControl As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named pLorvoVexSettTran. TableName is set before
            ''' initialization so that everything done during InitClass already sees the final name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettTran"
                ' BeginInit and EndInit bracket InitClass in DataTable's initialization mode, so
                ' work DataTable defers while initializing is done once, at EndInit, rather than
                ' per step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a new table that copies another table's naming and sizing settings but none
            ''' of its rows or columns. table and table.DataSet must both be non-Nothing. A table
            ''' not attached to a DataSet fails with a NullReferenceException at the first
            ''' comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Where they match, the new table keeps its own
                ' default and follows whatever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, a table using en-GB
                ' inside a DataSet using en-US differs, so en-GB is copied. Two culture objects
                ' with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor restores the table's state from
            ''' info first, and InitVars runs only afterwards, on the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the stored DataColumn instance itself. Passing it to a
            ''' DataRow indexer, as in row(table.qSettleIDColumn), avoids a lookup by name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As DataColumn
                Get
                    ' No check is made here. If the field was never assigned, callers receive
                    ' Nothing and fail only when they use the column.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    ' Returns the column object rather than a value. The data type and nullability
                    ' of the dates come from the DataColumn, not from this property.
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
                    ' Like the other amount accessors, this returns the column and performs no
                    ' rounding or conversion of the values stored in it.
                    Return Me.columnBankedAmt
                End Get
            End Property
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As DataColumn
                Get
                    ' Returns the SettleID column, which is separate from qSettleIDColumn. Mixing
                    ' them up reads a different field of the row without any error.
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
                    ' The property name keeps the field's lowercase f prefix, so callers must use
                    ' fTranRefPriceColumn exactly.
                    Return Me.columnfTranRefPrice
                End Get
            End Property
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    ' Returns the column only. Any exchange-rate arithmetic is left to callers
                    ' reading the row values.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    ' Last accessor. Every accessor in this class is read-only, so column
                    ' references cannot be swapped from outside through these properties.
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share the pLorvoVexSettTranRowChangeEventHandler delegate type, so
            ''' one handler method can be attached to any of them with AddHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowChanging  As pLorvoVexSettTranRowChangeEventHandler
            
            ''' <summary>
            ''' Declared separately from the Changing event, so a handler attached to one does not
            ''' receive notifications raised through the other.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowChanged  As pLorvoVexSettTranRowChangeEventHandler
            
            ''' <summary>
            ''' The deleting and deleted events use the same delegate as the change events. A single
            ''' handler therefore has to tell deletions from changes by which event it was attached
            ''' to.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowDeleting  As pLorvoVexSettTranRowChangeEventHandler
            
            ''' <summary>
            ''' Last of the four declarations. Handlers stay attached until they are removed with
            ''' RemoveHandler or the table is released.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowDeleted  As pLorvoVexSettTranRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
