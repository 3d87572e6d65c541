' Defines two typed tables nested inside the DsProGenBo DataSet: a summary table of six read-only
' Decimal totals, and a trial-balance table keyed by TBDate and GLCode. Each table builds its
' columns in a fixed order, so positional row access and ItemArray fills depend on that order.
' DataTable's own row machinery (NewRow, Clone, the row events) is overridden so callers get typed
' rows and typed events. GetTypedTableSchema supplies the XML schema used when a table is
' serialized. It adds the DataSet's schema to the caller's schema set only when no byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectSumGainsDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Adds the six Decimal columns and then marks every one read-only. Add order fixes the
            ''' ordinals (TotTranProceed is 0, TotTranAmortAccre is 5), so reordering these lines
            ''' changes what ItemArray-based code reads and writes. Assigning one of these columns
            ''' on a row that is already in the table raises ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Nothing is passed as the expression, so this is a stored column rather than a
                ' computed one. MappingType.Element makes it serialize as a child element in XML.
                Me.columnTotTranProceed = New DataColumn("TotTranProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTranProceed)
                Me.columnTotTranIncome = New DataColumn("TotTranIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTranIncome)
                Me.columnTotTranGains = New DataColumn("TotTranGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTranGains)
                Me.columnTotExpenses = New DataColumn("TotExpenses", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotExpenses)
                Me.columnTotTranFxGnL = New DataColumn("TotTranFxGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTranFxGnL)
                Me.columnTotTranAmortAccre = New DataColumn("TotTranAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotTranAmortAccre)
                ' Setting ReadOnly after the columns are added has the same effect as setting it
                ' before. The flag only guards edits to rows already in the table.
                Me.columnTotTranProceed.ReadOnly = true
                Me.columnTotTranIncome.ReadOnly = true
                Me.columnTotTranGains.ReadOnly = true
                Me.columnTotExpenses.ReadOnly = true
                Me.columnTotTranFxGnL.ReadOnly = true
                Me.columnTotTranAmortAccre.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectSumGainsRow() As pLorvoVexPositionTrnSelectSumGainsRow
                ' NewRow goes through the NewRowFromBuilder override below, so this cast always
                ' succeeds. The row it returns is detached until it is added to Rows.
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a row object, including for NewRow and
                ' for rows loaded from data or XML. That makes every row in this table the typed
                ' class.
                Return New pLorvoVexPositionTrnSelectSumGainsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class this table uses. It must agree with the
                ' class that NewRowFromBuilder creates.
                Return GetType(pLorvoVexPositionTrnSelectSumGainsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the untyped RowChanged event fire
                ' before the typed event. The cast is safe because every row comes from
                ' NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowChanged(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is committed. An exception thrown by a handler of either
                ' event stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowChanging(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires the row has been removed or marked deleted, so handlers
                ' should not read its current values.
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowDeleted(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row can still be read. An exception thrown here stops the
                ' delete.
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowDeleting(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it Deleted
                ' as DataRow.Delete does. The removal is therefore never sent to a data source as
                ' a delete. The row must belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: any content from the XSD namespace
            ''' followed by one diffgram element. It also makes sure the DataSet's own schema is in
            ''' xs exactly once, so repeated calls for several tables do not add duplicate schemas.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema. No data passes through it.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 with a MaxOccurs of Decimal.MaxValue means zero to unbounded
                ' occurrences. That lets the inline XSD part be absent or repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' Exactly one diffgram element is required, because the table travels as a DataSet
                ' diffgram carrying row states and values.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed attributes tie this type to the DataSet's namespace and to this
                ' table's type name, so a reader can map the XML back onto this class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectSumGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is fetched whether or not it gets added, because it is needed
                ' both for the lookup and for the add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1. Each candidate schema is
                        ' then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncates s2 before each candidate so bytes left from the previous
                            ' schema never take part in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so the byte loop is
                            ' skipped. For example, a 4,000-byte candidate is never compared with
                            ' a 4,012-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1. The condition does all the work, so the
                                ' loop body is empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass, with s1.Position equal to s1.Length, means
                                ' every byte matched. The type is then returned without adding a
                                ' duplicate schema. A mismatch leaves Position short of Length,
                                ' and the search moves to the next schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema in the target namespace or none of its schemas is
                ' byte-identical, so the DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            
            ''' <summary>
            ''' Backing fields for the eleven column properties below. Each property returns one of
            ''' these fields.
            ''' </summary>
            Private columnTBDate As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnShortGL As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnDebitAmt As DataColumn
            
            Private columnCreditAmt As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnTotAmt As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named after its stored query result. BeginInit and EndInit
            ''' bracket InitClass so that the DataTable's initialization work is deferred until
            ''' EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing untyped table. CaseSensitive, Locale and Namespace
            ''' are copied only when they differ from the owning DataSet, so values that match stay
            ''' inherited from it. table.DataSet is read unconditionally, so the source table must
            ''' belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by culture name through ToString, so two CultureInfo
                ' objects with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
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
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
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
            Public ReadOnly Property DebitAmtColumn() As DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotAmtColumn() As DataColumn
                Get
                    Return Me.columnTotAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. Browsable(false) hides it from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Valid indexes run from 0 to Count - 1. An index outside that range raises
            ''' IndexOutOfRangeException from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanging As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanged As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                ' Attaches a row made by NewRow. Rows.Add throws if the row is already in a table
                ' or if its key duplicates an existing row under a key constraint.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal BCC As String, ByVal Description As String, ByVal TotAmt As Decimal) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                ' The array order must match the column order: TBDate, GLCode, qFundCode,
                ' qCurrencyCode, ShortGL, qAssetAccType, DebitAmt, CreditAmt, BCC, Description,
                ' TotAmt. For example, passing DebitAmt 100 and CreditAmt 40 sets ordinals 6 and
                ' 7. TotAmt is taken as given and is not computed from them.
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, qAssetAccType, DebitAmt, CreditAmt, BCC, Description, TotAmt}
                rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so constraints are checked once
                ' against the complete row.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                ' Rows.Find looks up the primary key, which must be TBDate then GLCode in that
                ' order. It returns Nothing when no row matches and throws
                ' MissingPrimaryKeyException if the table has no primary key.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema but no rows into an instance made by
                ' CreateInstance. InitVars on the clone makes its column fields refer to the
                ' clone's own columns.
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this from Clone and Copy, so the copies are this typed
                ' table and not a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            End Function
            
        End Class
        
    End Class
    
End Namespace
