' Supplies part of a typed DataSet, DsProUTFFo, with two nested typed tables whose rows are
' reached through typed row classes instead of plain DataRow objects. For
' spGenDailyIncomeDistTrnDataTable it passes row deletion notifications on as typed events and
' removes rows. It also builds the XML schema type that describes the table for XmlSerializer,
' adding the dataset's schema to a shared XmlSchemaSet unless a byte comparison finds it already
' there. For spUTFMatchingProcessRetailDataTable it declares thirty-three column fields with
' read-only accessors, three constructors, typed indexing and change events. Its helpers add a row
' from positional values or find one by qUTFTrnID, and those values must follow the table's column
' order.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGenDailyIncomeDistTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenDailyIncomeDistTrnRow)
            
            ''' <summary>
            ''' Runs the base handler first, so the standard RowDeleted event fires before the typed
            ''' one. The typed event wraps the same row and action, cast to
            ''' spGenDailyIncomeDistTrnRow, and that cast throws if a row of another class reaches
            ''' this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The event's implicit backing field is Nothing while no handler is attached, so
                ' this test skips building the event args object when nobody is listening.
                If (Not (Me.spGenDailyIncomeDistTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowDeleted(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same order as OnRowDeleted, but this runs before the row is marked
            ''' deleted, so handlers still see its current values. An exception from a handler
            ''' propagates to the code that started the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenDailyIncomeDistTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenDailyIncomeDistTrnRowDeleting(Me, New spGenDailyIncomeDistTrnRowChangeEvent(CType(e.Row,spGenDailyIncomeDistTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no
            ''' deleted-row record remains for a later update pass to send; row.Delete is the call
            ''' that keeps the deletion tracked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenDailyIncomeDistTrnRow(ByVal row As spGenDailyIncomeDistTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type that describes one instance of this table for XML
            ''' serialization. As a side effect it makes sure xs holds a schema for the dataset's
            ''' target namespace, which is the namespace the type's fixed attribute points to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' type collects the two fixed attributes and finally takes sequence as its
                ' particle; sequence fixes the order of the two wildcard items added below.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies the Namespace and schema shared by every
                ' table in DsProUTFFo; no data is ever loaded into it.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First wildcard: zero or more elements from the XML Schema namespace, processed
                ' laxly, so an inline schema may appear but is not required.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: elements from the diffgram namespace with MinOccurs 1.
                ' MaxOccurs keeps its default of 1, so exactly one such element is expected after
                ' any schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tie an instance to this dataset's namespace and to this
                ' table's type name, so a reader can tell which typed table the XML represents.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenDailyIncomeDistTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The particle is attached only after both wildcards are added, so their order in
                ' the sequence is settled: schema elements first, then the single diffgram
                ' element.
                type.Particle = sequence
                ' GetSchemaSerializable describes the whole dataset, not only this table. Its
                ' TargetNamespace is the key used to look for a copy already registered in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison below runs only when xs already has schemas under that namespace;
                ' otherwise the code goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the dataset schema's bytes once. s2 is reused for each candidate
                    ' and cleared with SetLength(0) before every write.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) yields every schema registered under that target
                        ' namespace, so more than one candidate may be checked.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' Each candidate is written to s2 and compared with s1. The first one that
                        ' passes returns immediately, leaving xs unchanged.
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            ' For example, a 2,048-byte s1 against a 2,050-byte candidate moves
                            ' straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both writes leave their streams positioned at the end, so both
                                ' are rewound before byte pairs are read.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream and stops at the first
                                ' unequal pair or when s1's position reaches its length. The loop
                                ' body is empty because the reads in the condition do all the
                                ' work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A position at the end of s1 is treated as a match, so the type
                                ' is returned without adding dsSchema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return, on the normal fall-through
                        ' and on an exception from Write, so both streams are closed on every
                        ' path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison.
                ' Either way, the same type object built above is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFMatchingProcessRetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRetailRow)
            
            ''' <summary>
            ''' Each of the thirty-three fields holds one of the table's columns and is exposed only
            ''' through its matching read-only ...Column property. The fields are declared in the
            ''' same order as the values passed to AddspUTFMatchingProcessRetailRow.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The add helper takes TradeDate, ValueDate and SettleDate as Date values, and nothing
            ''' here adjusts their time-of-day part.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnTranUnit As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetInvAmt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The add helper takes UpfrontRate as a Double, unlike the Decimal amounts around it,
            ''' so its stored value is subject to binary floating-point rounding. BaseCommRate and
            ''' TranPrice are handled the same way.
            ''' </summary>
            Private columnUpfrontRate As Global.System.Data.DataColumn
            
            Private columnUpfrontCharge As Global.System.Data.DataColumn
            
            Private columnUpfrontRebate As Global.System.Data.DataColumn
            
            Private columnBankCharges As Global.System.Data.DataColumn
            
            Private columnGSTAmount As Global.System.Data.DataColumn
            
            Private columnCpgUpFrAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommRate As Global.System.Data.DataColumn
            
            Private columnCommAdj As Global.System.Data.DataColumn
            
            Private columnCpgCommAmt As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnServiceFee As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PRSSplit and UnitRounding are the only Integer values in the add helper's parameter
            ''' list.
            ''' </summary>
            Private columnPRSSplit As Global.System.Data.DataColumn
            
            Private columnPRSOriUTFID As Global.System.Data.DataColumn
            
            Private columnPRSAccType As Global.System.Data.DataColumn
            
            Private columnSettleCurrency As Global.System.Data.DataColumn
            
            Private columnUnitRounding As Global.System.Data.DataColumn
            
            Private columnqCampaignCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor for a standalone table. The name is set before BeginInit, so the
            ''' work done by InitClass already sees the final TableName, and it runs inside the
            ''' table's BeginInit/EndInit initialization bracket.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFMatchingProcessRetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table; it copies no columns or rows.
            ''' table.DataSet must not be Nothing, because each of the comparisons below reads from
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table's
                ' value differs from its dataset's value, so a value the source merely inherited
                ' is left to be inherited here too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two separate CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they match the
                ' dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the table's state from info first,
            ''' and InitVars runs only afterwards, so it works on the restored table rather than an
            ''' empty one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns its stored field as is rather than looking the
            ''' column up by name, so the reference stays the same even if the column is later
            ''' renamed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFTrnID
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
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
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
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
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
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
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
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSSplitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSSplit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSOriUTFIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSOriUTFID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitRoundingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitRounding
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads Rows.Count directly, so it includes rows marked Deleted that have not
            ''' yet been accepted. Browsable(false) keeps it out of designer property grids.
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
            ''' The index is passed straight to Rows, so an out-of-range value throws instead of
            ''' returning Nothing; Item(0) on an empty table, for example, throws. The cast assumes
            ''' every row in the table is a spUTFMatchingProcessRetailRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFMatchingProcessRetailRow
                Get
                    Return CType(Me.Rows(index),spUTFMatchingProcessRetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one handler type. As with the spGenDailyIncomeDistTrn events
            ''' tested above, each event's implicit backing field stays Nothing until a handler is
            ''' attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowChanging As spUTFMatchingProcessRetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowChanged As spUTFMatchingProcessRetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowDeleting As spUTFMatchingProcessRetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessRetailRowDeleted As spUTFMatchingProcessRetailRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made with this table's NewRow. Rows.Add throws if the row
            ''' already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUTFMatchingProcessRetailRow(ByVal row As spUTFMatchingProcessRetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from thirty-three positional values. NewRow gives an empty
            ''' typed row with this table's columns, ItemArray fills them by index, and Rows.Add
            ''' attaches the row under the table's constraints, so a duplicate qUTFTrnID fails here
            ''' if that column is the primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFMatchingProcessRetailRow(ByVal qUTFTrnID As String, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal SettleDate As Date, ByVal qCPCode As String, ByVal qAgentCode As String, ByVal qTrnCode As String, ByVal qStockCode As String, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommAmt As Decimal, ByVal BaseCommRate As Double, ByVal CommAdj As Decimal, ByVal CpgCommAmt As Decimal, ByVal TranPrice As Double, ByVal FundName As String, ByVal StockName As String, ByVal ServiceFee As Decimal, ByVal PRSSplit As Integer, ByVal PRSOriUTFID As String, ByVal PRSAccType As String, ByVal SettleCurrency As String, ByVal UnitRounding As Integer, ByVal qCampaignCode As String) As spUTFMatchingProcessRetailRow
                Dim rowspUTFMatchingProcessRetailRow As spUTFMatchingProcessRetailRow = CType(Me.NewRow,spUTFMatchingProcessRetailRow)
                ' The array order is the column order: element 0 goes to the first column, and
                ' PRSSplit, the 28th value, lands in column index 27. Reordering the parameters or
                ' the columns without the other shifts values between columns whenever their types
                ' are compatible.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, FundName, StockName, ServiceFee, PRSSplit, PRSOriUTFID, PRSAccType, SettleCurrency, UnitRounding, qCampaignCode}
                ' Setting ItemArray converts each value to its column's type, so a value that
                ' cannot be stored throws before the row is added and the table is left unchanged.
                rowspUTFMatchingProcessRetailRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUTFMatchingProcessRetailRow)
                ' The returned row is already attached, so later edits to it are tracked as
                ' changes to this table.
                Return rowspUTFMatchingProcessRetailRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches by the table's primary key, so it depends on qUTFTrnID being that
            ''' key. It returns Nothing when no row matches, and CType of Nothing passes Nothing
            ''' through; a table without a primary key makes Find throw MissingPrimaryKeyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessRetailRow
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessRetailRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
