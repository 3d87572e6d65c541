' Defines typed DataTable classes nested in the DsProGenBo dataset: one table of nine columns
' keyed by qMasterFlag, HistoryDate and qMasterID, and a wider table whose many columns are held
' in private fields and returned by read-only properties. Typed rows come from NewRow, which the
' NewRowFromBuilder override makes return the table's own row class, and they enter a table
' through the Add methods, where the key and non-null rules are checked. Column fields are filled
' by InitClass when the wider table is built with New, and are looked up again by name through
' InitVars after Clone or deserialization. Base DataTable row notifications are passed on as typed
' events once the base handlers have run. A shared schema method describes the table to XML
' serialization and adds the dataset schema to a schema set unless an identical copy is already
' there. Option Strict Off permits late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, and only if at least
            ''' one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleting As LorvoVexMasterExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row is marked deleted; handlers must read its
            ''' values through DataRowVersion.Original, because the current version of a deleted row
            ''' cannot be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleted As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
                Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
                ' Position 0 is qMasterFlag, 1 HistoryDate, 2 qMasterID, 3 qLoanAccCode, and 4 to
                ' 8 are the five Decimal amounts; for example a call with (1, someDate, "M1", ...)
                ' puts 1 into qMasterFlag and "M1" into qMasterID.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
                ' ItemArray writes every column at once, converting each value to its column type;
                ' a value that cannot be converted throws and the row is left out of the table.
                rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
                ' The row joins the table only here; if another row already has the same
                ' (qMasterFlag, HistoryDate, qMasterID), the primary key from InitClass makes Add
                ' throw and the new row is discarded.
                Me.Rows.Add(rowLorvoVexMasterExtHstRow)
                Return rowLorvoVexMasterExtHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a new table made by CreateInstance, so the
                ' cast to this class holds.
                Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
                ' The clone has its own DataColumn objects; InitVars points its column fields at
                ' them by name, so the clone's typed members do not keep referring to the source
                ' table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base DataTable whenever it needs a fresh table of the same type,
                ' as in Clone above.
                Return New LorvoVexMasterExtHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqLoanAccCode = MyBase.Columns("qLoanAccCode")
                Me.columnIntEarned = MyBase.Columns("IntEarned")
                Me.columnIntPaid = MyBase.Columns("IntPaid")
                Me.columnIntCapitalise = MyBase.Columns("IntCapitalise")
                Me.columnPenaltyIntPaid = MyBase.Columns("PenaltyIntPaid")
                Me.columnExpensePaid = MyBase.Columns("ExpensePaid")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the ItemArray positions that
                ' AddLorvoVexMasterExtHstRow relies on.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqLoanAccCode = New DataColumn("qLoanAccCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLoanAccCode)
                Me.columnIntEarned = New DataColumn("IntEarned", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntEarned)
                Me.columnIntPaid = New DataColumn("IntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntPaid)
                Me.columnIntCapitalise = New DataColumn("IntCapitalise", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntCapitalise)
                Me.columnPenaltyIntPaid = New DataColumn("PenaltyIntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPenaltyIntPaid)
                Me.columnExpensePaid = New DataColumn("ExpensePaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpensePaid)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what Rows.Find in FindByqMasterFlagHistoryDateqMasterID searches. Two rows with
                ' the same flag, date and ID together are rejected, while rows sharing only one or
                ' two of these values are allowed.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Every column in this table refuses DBNull, so rows made with
                ' NewLorvoVexMasterExtHstRow need all nine values set before they are added.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' qMasterID values are limited to 100 characters by this length limit.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqLoanAccCode.AllowDBNull = false
                ' qLoanAccCode is limited to 15 characters, a much tighter limit than the key ID
                ' above.
                Me.columnqLoanAccCode.MaxLength = 15
                Me.columnIntEarned.AllowDBNull = false
                Me.columnIntPaid.AllowDBNull = false
                Me.columnIntCapitalise.AllowDBNull = false
                Me.columnPenaltyIntPaid.AllowDBNull = false
                Me.columnExpensePaid.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtHstRow() As LorvoVexMasterExtHstRow
                ' The row stays detached until it is passed to AddLorvoVexMasterExtHstRow. Until then
                ' it is not in Rows and Find cannot see it.
                Return CType(Me.NewRow,LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow return the typed row, which the CType casts in
                ' AddLorvoVexMasterExtHstRow and NewLorvoVexMasterExtHstRow depend on.
                Return New LorvoVexMasterExtHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which class its rows are, in line with
                ' NewRowFromBuilder.
                Return GetType(LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so the plain RowChanged event fires before the typed
                ' one.
                MyBase.OnRowChanged(e)
                ' Tests the event's backing delegate so the typed event arguments are only built
                ' when someone is listening.
                If (Not (Me.LorvoVexMasterExtHstRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed row class; e.Action tells handlers whether the row was added, changed,
                    ' committed and so on.
                    RaiseEvent LorvoVexMasterExtHstRowChanged(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler of the plain RowChanging event runs first; an exception thrown from it
                ' stops the change and the typed event below is not raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtHstRowChangingEvent) Is Nothing) Then
                    ' The row passed here still holds its values from before the change, since the
                    ' change has not been applied yet.
                    RaiseEvent LorvoVexMasterExtHstRowChanging(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By now the row's state is Deleted, and it stays in Rows until changes are
                ' accepted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleted(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the deletion is applied, so handlers can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleting(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the row leaves
                ' the table with no pending delete left for later change tracking; use the row's
                ' Delete method when the deletion must stay visible as a change.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML type used for this table when it is serialized: a sequence of lax
                ' wildcard elements plus two fixed attributes that name the dataset namespace and
                ' the table class.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance supplies the namespace and the full dataset schema
                ' below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from zero upward.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how MaxOccurs expresses no upper limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the table's row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexMasterExtHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Takes the whole dataset schema, not only this table's, so every table type
                ' shares one registered schema.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace is a
                ' duplicate check needed; otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and each existing candidate
                        ' into s2, so the two can be compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Empties s2 before each candidate so earlier bytes do not linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the byte
                            ' loop runs only when lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while bytes match. For two 5-byte
                                ' streams whose first two bytes match and third differs, reading
                                ' the third byte moves s1 to position 3 and the loop stops there,
                                ' so the test below fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaching its end means every byte matched, so an identical
                                ' schema is already in the set and the type is returned without
                                ' adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every exit, including the early Return above,
                        ' so both memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found; a schema with the same target
                ' namespace but different content does not stop this Add.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' Each private column field is set by InitClass in New and returned by the matching
            ''' property below; the fields stay Nothing for a table built with the constructor that
            ''' takes another table.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' These five columns have the same names as the last five columns of
            ''' LorvoVexMasterExtHstDataTable, so values can be matched by column name between the
            ''' two tables.
            ''' </summary>
            Private columnqLoanAccCode As DataColumn
            
            Private columnIntEarned As DataColumn
            
            Private columnIntPaid As DataColumn
            
            Private columnIntCapitalise As DataColumn
            
            Private columnPenaltyIntPaid As DataColumn
            
            Private columnExpensePaid As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor runs first, so the table exists before its name and columns
                ' are set.
                MyBase.New
                ' The table name is set before InitClass, so the table already has its name when
                ' its columns are added.
                Me.TableName = "pvLorvoVexPositionMstExtHst"
                ' InitClass runs between BeginInit and EndInit, so the column and constraint setup
                ' completes as one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Unlike New, this constructor never calls InitClass, so it creates no columns and
                ' leaves every column field as Nothing.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table differs from its own
                ' dataset; otherwise it is left unset here. table.DataSet must not be Nothing, or
                ' this comparison throws a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString; a locale that
                ' matches the dataset's is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Same rule as above: the namespace is copied only when the source table overrides
                ' its dataset's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds columns, constraints and rows from the serialized
                ' data, not from InitClass.
                MyBase.New(info, context)
                ' Called after the base restores the columns, so the column fields can be filled
                ' from the restored Columns collection.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored field and does not look it up, so the result is Nothing whenever
            ''' the field was never set, as after the constructor that copies another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' The same DataColumn instance the table holds is returned, so changes made
                    ' through it, such as to AllowDBNull, apply to the table itself.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Returns the HistoryDate column of this table, a different DataColumn object
                    ' from the HistoryDate column of LorvoVexMasterExtHstDataTable.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' Returns the qMasterID column object; by name it matches the key column of
                    ' the other table.
                    Return Me.columnqMasterID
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
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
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
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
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
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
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
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExchgRateColumn is the last accessor in this class; like the others it returns the
            ''' field set by InitClass and does no lookup of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
