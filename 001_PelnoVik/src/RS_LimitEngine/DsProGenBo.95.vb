' Provides part of the DsProGenBo typed DataSet: a Shared XML schema provider for
' spFOAAATrnProcessDataTable, and the constructors, column accessors and row events of
' pvLorvoVexPositionTrnGetFWDTrnListDataTable. The schema method builds a complex type that
' describes a table as optional inline XSD content followed by a required diffgram. It then adds
' the dataset's own schema to the caller's XmlSchemaSet, unless a copy with the same bytes already
' seems to be there. The three table constructors set table-level properties in three ways: fresh,
' copied from an existing DataTable, or restored from serialized state. Each typed column property
' returns a DataColumn field, so callers can address row values by column object instead of by
' name string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spFOAAATrnProcessDataTable
        Inherits TypedTableBase(Of spFOAAATrnProcessRow)
        
        ''' <summary>
        ''' XmlSerializer calls a Shared method with this signature when an
        ''' XmlSchemaProviderAttribute names it by string, like the attribute on the next class. It
        ''' passes in the schema set it is building and uses the returned complex type for this
        ''' table, so renaming the method or changing its parameters breaks that string lookup. The
        ''' method has two jobs: it builds the type, and it makes sure the dataset schema the type
        ''' refers to ends up in xs without being added twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type and its sequence are filled in separately. The sequence becomes the type's
            ' particle only after both wildcards have been added to it.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway DsProGenBo instance is created on each call only to read its Namespace
            ' and its serializable schema. No data is loaded into it.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard allows zero to unbounded elements from the XSD namespace. In
            ' XmlSchemaParticle, MaxOccurs = Decimal.MaxValue is how "unbounded" is written, so an
            ' inline schema may come before the data or be left out.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching elements whose declarations are known and skips
            ' the rest, so unknown inline schema content does not fail validation.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard takes the diffgram namespace with MinOccurs 1 and the default
            ' MaxOccurs of 1, so exactly one diffgram element is required after any inline schema.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute carries the dataset's namespace, so a consumer of
            ' the schema can tie this table type back to the DsProGenBo schema added to xs below.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            ' The fixed "tableTypeName" attribute is the class name as a plain string literal. If
            ' the class is renamed, this literal has to be updated by hand to match.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spFOAAATrnProcessDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable is the DataSet method that returns the dataset's schema as an
            ' XmlSchema. Its TargetNamespace is the key used to look for an existing copy in xs.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema for this
            ' target namespace. Otherwise control goes straight to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema's bytes once. s2 is reused for every candidate
                ' schema found in xs, which is why it is truncated inside the loop.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns every schema registered under that target
                    ' namespace. All of them are tried in turn until one compares equal.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 to zero before each write makes s2 hold only the current
                        ' candidate. Without it, a longer earlier candidate would leave trailing
                        ' bytes and skew the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match. For example, 2048 bytes against 2050 bytes moves on to the next
                        ' candidate without reading anything.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because Write leaves each position at its
                            ' end. Reading from there would see no bytes at all.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because all the work happens in the
                            ' condition: each test reads one byte from each stream and continues
                            ' while they are equal. For two identical 3-byte streams, s1.Position
                            ' goes 0, 1, 2, 3 and the loop stops when it equals s1.Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The type is returned
                            ' without calling xs.Add, so xs does not receive a second copy of the
                            ' dataset schema for the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every exit path, including an exception thrown
                    ' while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Control reaches here when xs had no schema for the namespace or no candidate
            ' compared equal. The dataset schema is then added, so later validation against the
            ' returned type can resolve it.
            xs.Add(dsSchema)
            ' Both exit paths return the same complex type. The only difference between them is
            ' whether xs was changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
        
        ''' <summary>
        ''' The public constructor sets TableName before initializing, so the table is known by
        ''' "pvLorvoVexPositionTrnGetFWDTrnList". That name is used for lookups through
        ''' DataSet.Tables and as the element name in DataSet XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionTrnGetFWDTrnList"
            ' BeginInit and EndInit bracket InitClass, which is the DataTable initialization
            ' protocol from ISupportInitialize. It lets InitClass make its changes as one batch,
            ' which EndInit completes.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This constructor copies table-level settings from an existing DataTable, but it does not
        ''' run InitClass or the BeginInit/EndInit pair. The passed table must belong to a DataSet,
        ''' because table.DataSet is dereferenced unconditionally; a detached table throws
        ''' NullReferenceException here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. When they match, this table keeps following whatever DataSet it
            ' later joins instead of pinning a copied value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table in "en-GB" inside
            ' an "en-US" dataset has its culture copied, while two "en-US" settings leave Locale
            ' untouched.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. They are not compared with
            ' the DataSet because the DataSet does not supply them to its tables in the same way.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This is the serialization constructor, used when a table of this type is deserialized
        ''' through the ISerializable pattern with a SerializationInfo and StreamingContext.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' InitVars runs only after the base constructor has finished restoring the table from
            ' info, so it sees the restored state rather than an empty table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each call returns the same field. The field is Nothing until it has been assigned, so
        ''' these accessors are only meaningful on a table that has been initialized. The returned
        ''' column can index a row directly, as in row(table.qEventTrxIDColumn), or test for nulls
        ''' with row.IsNull(column). This avoids string column names.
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
        ''' The date-named accessors, TradeDate through RevDate, follow the same pattern. The
        ''' column's DataType is whatever the field was created with, so check it before casting
        ''' values read from a row.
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
        ''' DataTable.Select and Compute expressions refer to columns by name, not by object. To
        ''' build such an expression without hard-coding the name, use TranPriceColumn.ColumnName,
        ''' as in Compute("Sum(" &amp; t.TranPriceColumn.ColumnName &amp; ")", "").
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
        
        ''' <summary>
        ''' The property is ReadOnly, so callers cannot swap in another column object. They can
        ''' still change the returned column's own settings, such as ColumnName or AllowDBNull, and
        ''' such a change applies to every row in the table.
        ''' </summary>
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
        Public ReadOnly Property SellYTMColumn() As DataColumn
            Get
                Return Me.columnSellYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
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
        Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
            Get
                Return Me.columnBaseMasterUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' CostSCColumn and the CostFCColumn that follows return two distinct column fields.
        ''' Writing to one of them never changes the value held in the other.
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
        ''' From here through AccFXGnLColumn, the accessors return Tran-prefixed and Acc-prefixed
        ''' columns that are separate fields. The class holds no relation between them, so any
        ''' consistency between the paired values is up to the code that fills the rows.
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
        
        ''' <summary>
        ''' MarriedDealColumn uses the same pattern as the others. Because it returns the column
        ''' object, it can also serve as the sort or filter key of a DataView via its ColumnName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriedDealColumn() As DataColumn
            Get
                Return Me.columnMarriedDeal
            End Get
        End Property
        
        ''' <summary>
        ''' BrokerageFeeColumn is the last typed column accessor in this class. A new column needs
        ''' its own field and an accessor of the same shape to be reachable this way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        ''' <summary>
        ''' The RowChanging event is declared with the typed
        ''' pvLorvoVexPositionTrnGetFWDTrnListRowChangeEventHandler delegate. Handlers attach with
        ''' AddHandler, or with Handles on a WithEvents reference to the table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetFWDTrnListRowChanging As pvLorvoVexPositionTrnGetFWDTrnListRowChangeEventHandler
        
        ''' <summary>
        ''' The RowChanged event uses the same typed delegate as RowChanging, so one handler method
        ''' with that signature can be attached to both.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetFWDTrnListRowChanged As pvLorvoVexPositionTrnGetFWDTrnListRowChangeEventHandler
        
        ''' <summary>
        ''' The RowDeleted event shares that delegate as well. Handlers attached here use the same
        ''' signature as those for the changing and changed events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetFWDTrnListRowDeleted As pvLorvoVexPositionTrnGetFWDTrnListRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
