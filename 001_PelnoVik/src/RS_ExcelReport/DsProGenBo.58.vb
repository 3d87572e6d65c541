' Defines part of the DsProGenBo typed DataSet: one nested table class that publishes an XML
' schema type for itself, and a second table class with constructors, read-only column accessors
' and row events. GetTypedTableSchema builds a complex type of two wildcard element slots plus two
' fixed attributes. It then makes sure the owning DataSet's schema is present in the caller's
' schema set, adding it only when no byte-identical copy is already registered under the same
' target namespace. The second table's constructors either build a fresh table named
' "pvLorvoVexPositionTrnGetTrnMstExt", copy settings from an existing DataTable, or restore from
' serialization data. Its column properties hand back DataColumn references held in fields, so
' callers can index rows without looking columns up by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class v_LorvoVexPositionTrnDataTable
        Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
        
        ''' <summary>
        ''' Builds the schema type for this table and registers the DataSet schema in xs as a side
        ''' effect. Both steps must happen on every call: the returned type only names the DataSet
        ''' namespace, so the namespace's schema has to be resolvable in xs. The method adds the
        ''' schema only when xs does not already hold a byte-identical copy, so calling it
        ''' repeatedly with the same set does not grow the set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The complex type starts empty and gains its particle and attributes below;
            ' type.Particle is assigned only after both wildcards are in the sequence.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DsProGenBo instance is created here only to read its Namespace and
            ' serializable schema; it is not returned or stored.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace.
            ' Lax processing validates such elements only when a matching declaration is available
            ' and accepts them otherwise.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A MinOccurs of 0 makes the inline-schema section optional. Decimal.MaxValue is the
            ' usual way to express "unbounded" through this Decimal property.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs is left at its default of 1, so a diffgram section must appear exactly
            ' once.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes pin the DataSet namespace and the table type name into the
            ' schema type. A document that carries either attribute must carry exactly these
            ' values.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed type name is the literal "v_LorvoVexPositionTrnDataTable". It must match
            ' the class name if the class is ever renamed.
            attribute2.FixedValue = "v_LorvoVexPositionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable supplies the DataSet's own schema. Its TargetNamespace is the
            ' key used both for the lookup below and for the later Add.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas under this target namespace is a content
            ' comparison needed. Otherwise control falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the DataSet schema once. s2 is reused as a scratch buffer for each
                ' candidate schema, so only two streams exist however many candidates there are.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns every schema registered under that namespace,
                    ' so each one is compared in turn until one matches.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes. Without this,
                        ' each new candidate would be appended to the old bytes and the length
                        ' test below would fail for every candidate after the first.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal byte lengths are a cheap precondition for identity. For example, a
                        ' 4,000-byte s1 against a 3,990-byte candidate is rejected here without
                        ' reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Writing left both streams positioned at their ends, so both are
                            ' rewound before the byte-by-byte comparison starts.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because all the work happens in the
                            ' condition: each test reads one byte from each stream, advancing both
                            ' together. The loop stops at the first pair that differs or when s1
                            ' is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The loop is treated as having matched only if it ran all the way to
                            ' the end of s1. In that case the schema is considered already
                            ' present.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so no duplicate schema enters the
                                ' set. The Finally block still runs and closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Nothing checks guard the Close calls. Close runs whether the loop
                    ' returned early, finished without a match, or a Write threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held nothing under this namespace or when no candidate matched byte
            ' for byte. In the second case xs ends up with more than one schema for the same
            ' target namespace.
            xs.Add(dsSchema)
            ' The same schema type is returned on both paths; only whether xs was modified differs
            ' between them.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
        
        ''' <summary>
        ''' The parameterless constructor fixes the table name first, then runs InitClass between
        ''' BeginInit and EndInit. This is the path used to create a fresh, standalone instance of
        ''' the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs, so anything configured inside that bracket
            ' already sees the final table name.
            Me.TableName = "pvLorvoVexPositionTrnGetTrnMstExt"
            ' BeginInit and EndInit are the DataTable initialization bracket. Keep InitClass
            ' between them, and keep the pair balanced if more setup steps are added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. When they are equal, this table keeps inheriting the value from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which yields culture names. For example,
            ' "en-US" against "en-US" is treated as equal and nothing is copied, while "en-US"
            ' against "de-DE" copies the source table's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' DataSet-level value to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base constructor restores the table's contents and
        ''' schema, then InitVars runs so that the column fields return the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base call must run before InitVars, because InitVars can only bind to columns
            ' after the base constructor has restored them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the DataColumn stored in its backing field; no lookup by
        ''' name happens at call time. Callers can use these references as row indexers or in
        ''' expressions instead of string column names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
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
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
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
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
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
        ''' TradeDate through RevDate follow the same accessor pattern. Each returns its field
        ''' directly, so the result is whatever InitClass or InitVars last assigned to that field.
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
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' TranPrice through the fee columns continue the same field-returning pattern. Adding a
        ''' column means adding a matching field and property, plus whatever InitClass and InitVars
        ''' need for that column.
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
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
            Get
                Return Me.columnAccSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' The Tran- and Acc-prefixed accessors are independent properties, each returning its own
        ''' field. No value is shared or derived between a pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccProceedColumn() As DataColumn
            Get
                Return Me.columnAccProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
            Get
                Return Me.columnTranBuyCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccCapitalColumn() As DataColumn
            Get
                Return Me.columnAccCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As DataColumn
            Get
                Return Me.columnTranIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccTIColumn() As DataColumn
            Get
                Return Me.columnAccTI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranGainsColumn() As DataColumn
            Get
                Return Me.columnTranGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccGainColumn() As DataColumn
            Get
                Return Me.columnAccGain
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranAmortAccreColumn() As DataColumn
            Get
                Return Me.columnTranAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccAmortAccreColumn() As DataColumn
            Get
                Return Me.columnAccAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As DataColumn
            Get
                Return Me.columnTranPreAcq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccPreAcqColumn() As DataColumn
            Get
                Return Me.columnAccPreAcq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccExpensesColumn() As DataColumn
            Get
                Return Me.columnAccExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranFXGnLColumn() As DataColumn
            Get
                Return Me.columnTranFXGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccFXGnLColumn() As DataColumn
            Get
                Return Me.columnAccFXGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
        ''' <summary>
        ''' The four fee-column properties close the accessor list; like the rest, they perform no
        ''' validation and never create a column on demand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' All four row events share the pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        ''' delegate type. They come as before and after pairs, one pair for changes and one pair
        ''' for deletions.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanging As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanged As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events mirror the Changing and Changed pair but apply to row
        ''' removal. Handlers attached to one pair are not notified by the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowDeleting As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowDeleted As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
