' Defines two typed DataTable classes nested in the DsProGenBo DataSet, so rows can be read and
' written through typed row classes instead of untyped DataRow. The first table keeps nine
' required columns with a three-column primary key and adds typed add, find, remove, clone and
' row-event members over the base DataTable. Its column fields are filled either by InitClass,
' which builds the columns, or by InitVars, which finds them by name after Clone, so any column
' change has to be made in both places. The second table holds many more column fields, with its
' constructors and a set of read-only column accessors.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked Deleted. Handlers receive the
            ''' typed row and the DataRowAction, so they can inspect the values that are about to
            ''' go.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleting As LorvoVexMasterExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base table has marked the row Deleted. Reading
            ''' its current values at that point throws DeletedRowInaccessibleException; only the
            ''' Original version is still readable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleted As LorvoVexMasterExtHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                ' Rows.Add checks every rule set in InitClass. A row from NewLorvoVexMasterExtHstRow
                ' starts with DBNull in all nine columns, and every column disallows null, so
                ' adding it before every field is filled throws NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                ' The new row is detached until Rows.Add runs.
                Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
                ' The array order must match the order in which InitClass adds the columns (flag,
                ' date, ID, loan code, then the five decimals), because ItemArray assigns values
                ' by position. If two arguments were swapped, a String would be written into a
                ' Decimal column and the conversion would throw.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
                ' MaxLength is checked when values are assigned. A qMasterID of 27 characters
                ' fails here because the limit is 26, before the row ever reaches the table.
                rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
                ' The unique primary key is checked here. A second row with qMasterFlag 1, the
                ' same HistoryDate and qMasterID "M1" throws ConstraintException, even if every
                ' other column differs.
                Me.Rows.Add(rowLorvoVexMasterExtHstRow)
                Return rowLorvoVexMasterExtHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
                ' Rows.Find matches the primary key set in InitClass, so the values must be given
                ' in key order: flag, date, ID. It returns Nothing when no row matches.
                ' HistoryDate is compared as a full Date value, so a value that differs only in
                ' its time part will not match.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance, so
                ' this cast succeeds.
                Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
                ' Points the clone's column fields at the clone's own columns. Without this step,
                ' the typed accessors on the copy would refer to columns it does not own.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy build this typed class rather than a plain
                ' DataTable.
                Return New LorvoVexMasterExtHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. If the name is missing, the indexer
                ' returns Nothing, so a renamed column in InitClass must be renamed here as well.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element of the
                ' row. The order of the Columns.Add calls sets the position that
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
                ' Passing true makes this unique constraint the table's primary key over flag,
                ' date and ID. That key is what Rows.Find and
                ' FindByqMasterFlagHistoryDateqMasterID search, and it rejects duplicate key
                ' triples on add.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' A string longer than 26 characters throws ArgumentException when assigned. The
                ' 15-character limit on qLoanAccCode works the same way.
                Me.columnqMasterID.MaxLength = 26
                Me.columnqLoanAccCode.AllowDBNull = false
                Me.columnqLoanAccCode.MaxLength = 15
                ' None of the five decimal columns allows DBNull, so each must be given a value,
                ' even zero, before the row is added.
                Me.columnIntEarned.AllowDBNull = false
                Me.columnIntPaid.AllowDBNull = false
                Me.columnIntCapitalise.AllowDBNull = false
                Me.columnPenaltyIntPaid.AllowDBNull = false
                Me.columnExpensePaid.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtHstRow() As LorvoVexMasterExtHstRow
                ' Returns a detached row whose columns have no values yet. It only joins the table
                ' through AddLorvoVexMasterExtHstRow(row) or Rows.Add.
                Return CType(Me.NewRow,LorvoVexMasterExtHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, so every row created by the table is the
                ' typed row class.
                Return New LorvoVexMasterExtHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so typed row arrays can be made
                ' by the base.
                Return GetType(LorvoVexMasterExtHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so ordinary RowChanged handlers see the change before
                ' typed handlers do.
                MyBase.OnRowChanged(e)
                ' The Event declaration provides this hidden backing field. A Nothing value means
                ' no typed handler is attached, so no event argument object is created.
                If (Not (Me.LorvoVexMasterExtHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanged(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Any handler that throws during the base call cancels the change before the typed
                ' event is raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanging(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row state is Deleted, so typed handlers can only read
                ' its Original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleted(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The typed Deleting event is raised while the row's current values are still
                ' readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleting(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                ' Rows.Remove takes the row out of the collection at once instead of leaving it
                ' marked Deleted. Afterwards there is no pending delete for a later update to act
                ' on, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type for this table and makes sure the whole DsProGenBo
                ' schema is present in the given set. If an identical schema is already there, it
                ' is not added again.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Allows any number of elements from the XML Schema namespace, including none, so
                ' an inline schema may come before the data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs is 1, so at least one element from the diffgram namespace must follow.
                ' This matches how the table's data is written as a diffgram.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values tie the XML to this DataSet's namespace and to this
                ' table's type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexMasterExtHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already stored under the same target namespace can be duplicates,
                ' so the byte comparison runs only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once to s1. Each candidate schema is then
                        ' written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied before each
                            ' write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte scan is
                            ' skipped for them. For example, 500 bytes against 498 goes straight
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step and stops at the first byte that
                                ' differs or when s1 is used up. Because the lengths are equal, s2
                                ' cannot run out first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The set already
                                ' holds this schema, so the method returns without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was not in the set or no stored schema matched byte
                ' for byte, so the DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn for the column of the same name. The
            ''' matching Column properties below return them, and they stay Nothing until InitClass
            ''' or InitVars fills them.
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
            ''' These five columns repeat the interest figures held in LorvoVexMasterExtHstDataTable.
            ''' </summary>
            Private columnqLoanAccCode As DataColumn
            
            Private columnIntEarned As DataColumn
            
            Private columnIntPaid As DataColumn
            
            Private columnIntCapitalise As DataColumn
            
            Private columnPenaltyIntPaid As DataColumn
            
            Private columnExpensePaid As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with a fixed name and its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstExtHst"
                ' BeginInit and EndInit surround InitClass, so the column and constraint setup
                ' finishes as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet. Values it merely inherits are left for this table to
                ' inherit in the same way.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, but
                ' the column fields are still Nothing at that point.
                MyBase.New(info, context)
                ' Binds each column field to the restored column by name, so the Column properties
                ' work on a deserialized table.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Returns the cached field rather than searching Columns by name, so the
                    ' result is Nothing until the columns have been built or bound.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' This column accessor, like the others, gives the DataColumn itself and not a row's
            ''' value. It can be used in Select expressions, sorting or binding without casting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' The result is the same column object on each call, so callers can compare it by
            ''' reference with columns from Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Last of the column accessors here. Each returns the field filled during
                    ' construction or by InitVars.
                    Return Me.columnExchgRate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
