' Defines part of the strongly typed DataSet DsProUTFFo, with two nested typed tables.
' BoUTFUnitPricesTrnDataTable holds price rows keyed by stock code and value date: InitClass
' builds its ten columns, their null and length rules and the composite primary key, and InitVars
' rebinds the column fields by name after a clone. Rows are created through NewRow, which the
' table routes to NewRowFromBuilder so they come back typed, and each base row-change notification
' is re-raised as a typed event. sp_UTFGetEditnReversalViewDataTable holds private column fields
' that its constructors set up and its read-only properties expose.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class BoUTFUnitPricesTrnDataTable
            Inherits TypedTableBase(Of BoUTFUnitPricesTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging with the row cast to BoUTFUnitPricesTrnRow; the other
            ''' three events follow the same pattern from their matching On overrides.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFUnitPricesTrnRowChanging As BoUTFUnitPricesTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFUnitPricesTrnRowChanged As BoUTFUnitPricesTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFUnitPricesTrnRowDeleting As BoUTFUnitPricesTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoUTFUnitPricesTrnRowDeleted As BoUTFUnitPricesTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
                ' Rows.Add runs the table's checks, so a row that repeats an existing stock code
                ' and value date pair, or leaves a required column null, is rejected with an
                ' exception and is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoUTFUnitPricesTrnRow( _
                        ByVal qStockCode As String,  _
                        ByVal ValueDate As Date,  _
                        ByVal BuyPrice As Double,  _
                        ByVal RedeemPrice As Double,  _
                        ByVal ValuePrice As Double,  _
                        ByVal ValuePrice12D As Double,  _
                        ByVal HWM As Double,  _
                        ByVal GrossPerfFeePrice As Double,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As BoUTFUnitPricesTrnRow
                ' NewRow returns a BoUTFUnitPricesTrnRow because the table overrides
                ' NewRowFromBuilder, which is why this cast succeeds.
                Dim rowBoUTFUnitPricesTrnRow As BoUTFUnitPricesTrnRow = CType(Me.NewRow,BoUTFUnitPricesTrnRow)
                ' Values must follow the order in which InitClass adds the columns: stock code,
                ' value date, the six prices, then KeyInBy and KeyInDate. All ten columns are
                ' filled, so no column keeps its default.
                Dim columnValuesArray() As Object = New Object() {qStockCode, ValueDate, BuyPrice, RedeemPrice, ValuePrice, ValuePrice12D, HWM, GrossPerfFeePrice, KeyInBy, KeyInDate}
                rowBoUTFUnitPricesTrnRow.ItemArray = columnValuesArray
                ' The row is only checked here, not at ItemArray: a duplicate key raises a
                ' ConstraintException, and a KeyInBy longer than 50 characters is rejected because
                ' of its MaxLength.
                Me.Rows.Add(rowBoUTFUnitPricesTrnRow)
                Return rowBoUTFUnitPricesTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeValueDate(ByVal qStockCode As String, ByVal ValueDate As Date) As BoUTFUnitPricesTrnRow
                ' Searches by the primary key set in InitClass, so the key values go in the same
                ' order, stock code first and value date second. Returns Nothing when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {qStockCode, ValueDate}),BoUTFUnitPricesTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows into the instance from
                ' CreateInstance; InitVars then points the typed column fields at the columns
                ' owned by the clone.
                Dim cln As BoUTFUnitPricesTrnDataTable = CType(MyBase.Clone,BoUTFUnitPricesTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by base operations such as Clone, so that copies are
                ' BoUTFUnitPricesTrnDataTable and not a plain DataTable.
                Return New BoUTFUnitPricesTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so a name here must match the name used in
                ' InitClass exactly, or the field ends up Nothing and its accessor returns
                ' Nothing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnRedeemPrice = MyBase.Columns("RedeemPrice")
                Me.columnValuePrice = MyBase.Columns("ValuePrice")
                Me.columnValuePrice12D = MyBase.Columns("ValuePrice12D")
                Me.columnHWM = MyBase.Columns("HWM")
                Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that AddBoUTFUnitPricesTrnRow relies on for its
                ' ItemArray, so adding, removing or moving a column here means changing that array
                ' too.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnRedeemPrice = New DataColumn("RedeemPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRedeemPrice)
                Me.columnValuePrice = New DataColumn("ValuePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuePrice)
                Me.columnValuePrice12D = New DataColumn("ValuePrice12D", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuePrice12D)
                Me.columnHWM = New DataColumn("HWM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHWM)
                Me.columnGrossPerfFeePrice = New DataColumn("GrossPerfFeePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossPerfFeePrice)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The last argument makes this unique constraint the primary key, which is what
                ' Rows.Find in FindByqStockCodeValueDate searches. It must be added after both of
                ' its columns are in the table.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnValueDate}, true))
                ' Every column here disallows DBNull, so a row built with NewBoUTFUnitPricesTrnRow
                ' must have all ten values set before Rows.Add accepts it.
                Me.columnqStockCode.AllowDBNull = false
                ' The only two string columns, stock code and KeyInBy, are each capped at 50
                ' characters; the date and Double columns have no length limit.
                Me.columnqStockCode.MaxLength = 50
                Me.columnValueDate.AllowDBNull = false
                Me.columnBuyPrice.AllowDBNull = false
                Me.columnRedeemPrice.AllowDBNull = false
                Me.columnValuePrice.AllowDBNull = false
                Me.columnValuePrice12D.AllowDBNull = false
                Me.columnHWM.AllowDBNull = false
                Me.columnGrossPerfFeePrice.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoUTFUnitPricesTrnRow() As BoUTFUnitPricesTrnRow
                ' The new row is detached: it is not in Rows until it is added with
                ' AddBoUTFUnitPricesTrnRow or Rows.Add.
                Return CType(Me.NewRow,BoUTFUnitPricesTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow reaches this override, which wraps the builder in the typed row class so
                ' every row in this table is a BoUTFUnitPricesTrnRow.
                Return New BoUTFUnitPricesTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, to match what NewRowFromBuilder
                ' creates.
                Return GetType(BoUTFUnitPricesTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain DataTable RowChanged event
                ' run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The check reads the delegate field that Visual Basic creates behind the event,
                ' so no event-args object is built when nobody has subscribed.
                If (Not (Me.BoUTFUnitPricesTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoUTFUnitPricesTrnRowChanged(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied; a handler that throws here stops the change,
                ' because the exception passes back through this method.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoUTFUnitPricesTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoUTFUnitPricesTrnRowChanging(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoUTFUnitPricesTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoUTFUnitPricesTrnRowDeleted(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' e.Row is still readable here because the row has not yet been deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoUTFUnitPricesTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoUTFUnitPricesTrnRowDeleting(Me, New BoUTFUnitPricesTrnRowChangeEvent(CType(e.Row,BoUTFUnitPricesTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoUTFUnitPricesTrnRow(ByVal row As BoUTFUnitPricesTrnRow)
                ' Rows.Remove takes the row out of the collection at once, so no deleted row is
                ' left behind for a later update to act on, unlike DataRow.Delete.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type for this table: a sequence of any elements from the
                ' XML Schema namespace, any number of them and none required, then at least one
                ' diffgram element, plus fixed namespace and tableTypeName attributes.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProUTFFo instance is created only to read its Namespace and the schema
                ' from GetSchemaSerializable.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties this table type to the dataset's own namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoUTFUnitPricesTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the dataset's target namespace, each one
                ' is written out and compared byte by byte with the dataset schema, so an equal
                ' schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1; each candidate from the set
                        ' reuses s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears bytes left in s2 by the previous candidate
                            ' before the next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length are skipped without reading any bytes. For
                            ' example, a 900-byte candidate against a 1200-byte s1 goes straight
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass and stops at
                                ' the first pair that differs or when s1 reaches its end. Because
                                ' of AndAlso, nothing is read once s1.Position equals s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and the set is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace is not in the set or no candidate matched, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetEditnReversalViewDataTable
            Inherits TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
            
            ''' <summary>
            ''' These fields start as Nothing; the column properties below return them as they are,
            ''' so they only give real columns once the fields have been assigned.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnFundPrefixMap As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnUPFrCharRate As DataColumn
            
            Private columnUPFrCharAmt As DataColumn
            
            Private columnCpgUpFrAmt As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnBaseCommRate As DataColumn
            
            Private columnBaseCommAmt As DataColumn
            
            Private columnCpgCommAmt As DataColumn
            
            Private columnVAT As DataColumn
            
            Private columnTranExpenses As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnContractNote As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnServiceFee As DataColumn
            
            Private columnTrnDesc As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs, and the schema setup happens between
                ' BeginInit and EndInit, so the table is treated as one initialization.
                Me.TableName = "sp_UTFGetEditnReversalView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings from the source table; no columns or rows are
                ' taken from it.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet, and Locale is compared by culture name through ToString. Because
                ' table.DataSet is read here, the source table must belong to a DataSet, or these
                ' lines throw a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the source DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table state from info, and InitVars runs after
                ' it, so it sees the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every property below, it returns the stored field, so callers get Nothing if
            ''' the field was never set.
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
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As DataColumn
                Get
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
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
            Public ReadOnly Property AgentCodeColumn() As DataColumn
                Get
                    Return Me.columnAgentCode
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
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    ' TranPrice is one of several amount columns; their data types are not set by
                    ' anything in this class.
                    Return Me.columnTranPrice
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
            
            ''' <summary>
            ''' UPFrCharRate and UPFrCharAmt are exposed as separate columns, one after the other in
            ''' field order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRateColumn() As DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
