' Defines typed tables inside a DataSet. The first holds history rows of nine required values,
' keyed by the triple qMasterFlag, HistoryDate and qMasterID. The second is a wider table whose
' column fields and column accessors are declared here. Each table builds its columns in InitClass
' when constructed, and InitVars rebinds the column fields to an existing column collection after
' cloning or deserialization. Row creation goes through NewRow and then NewRowFromBuilder, so
' callers get typed rows, and base row events are passed on as typed events only when a handler is
' attached. GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet
' schema to the caller's set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, so handlers
            ''' can read them before the delete takes effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleting As LorvoVexMasterExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; reading its
            ''' current-version values at this point throws, so handlers must ask for the original
            ''' version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleted As LorvoVexMasterExtHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                ' Adds a row made by NewLorvoVexMasterExtHstRow. Rows.Add throws if the row
                ' already belongs to a table, leaves a non-nullable column empty, or repeats an
                ' existing qMasterFlag, HistoryDate and qMasterID triple.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
                Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
                ' Nine entries for nine columns. Index 0 goes to qMasterFlag, 2 to qMasterID, 8 to
                ' ExpensePaid, and so on.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength.
                ' A 16-character qLoanAccCode is rejected here, because that column allows 15.
                rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
                ' The row is added only after every value is set, so the null and unique checks
                ' see the complete row.
                Me.Rows.Add(rowLorvoVexMasterExtHstRow)
                Return rowLorvoVexMasterExtHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
                ' Rows.Find searches on the primary key set up by Constraint1. The array must list
                ' the key values in key order: flag, date, then ID. Nothing is returned when no
                ' row matches.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into an instance built by CreateInstance, which
                ' is why the cast to this typed class succeeds.
                Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
                ' The clone's column fields start as Nothing. Without this rebinding, its typed
                ' column properties and row accessors would not reach the copied columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this whenever it needs a new empty table of this kind.
                ' Returning a plain DataTable would make the cast in Clone fail.
                Return New LorvoVexMasterExtHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a name that is not found yields Nothing
                ' instead of an error. Any column renamed in InitClass must be renamed here as
                ' well.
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
                ' The order in which columns are added fixes the ItemArray order used by
                ' AddLorvoVexMasterExtHstRow. Moving a column here shifts every positional value
                ' there.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' Added first, so qMasterFlag sits at index 0 of ItemArray.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqLoanAccCode = New System.Data.DataColumn("qLoanAccCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLoanAccCode)
                Me.columnIntEarned = New System.Data.DataColumn("IntEarned", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntEarned)
                Me.columnIntPaid = New System.Data.DataColumn("IntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntPaid)
                Me.columnIntCapitalise = New System.Data.DataColumn("IntCapitalise", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntCapitalise)
                Me.columnPenaltyIntPaid = New System.Data.DataColumn("PenaltyIntPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPenaltyIntPaid)
                Me.columnExpensePaid = New System.Data.DataColumn("ExpensePaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpensePaid)
                ' The final True makes these three columns the primary key, which Find depends on.
                ' It also rejects duplicate triples, while rows that share flag and ID but differ
                ' in HistoryDate are allowed.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Every column is non-nullable and none has a default value. A row from
                ' NewLorvoVexMasterExtHstRow therefore has to receive all nine values before it is
                ' added, or the add fails.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' qMasterID values longer than 100 characters are rejected when assigned.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqLoanAccCode.AllowDBNull = false
                ' qLoanAccCode is limited to 15 characters, which is checked at assignment as
                ' well.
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
                ' NewRow builds the row through NewRowFromBuilder, so the cast is valid. The row
                ' stays detached until it is passed to AddLorvoVexMasterExtHstRow.
                Return CType(Me.NewRow,LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow calls this hook, which is what makes every row in this table a
                ' LorvoVexMasterExtHstRow.
                Return New LorvoVexMasterExtHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(LorvoVexMasterExtHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base event runs first, so plain DataTable subscribers are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' Event arguments are only allocated when a handler is attached to the typed
                ' event.
                If (Not (Me.LorvoVexMasterExtHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanged(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged: the base runs first, and an exception thrown here
                ' or in a handler cancels the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanging(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row is already marked deleted when this runs, so handlers get a row whose
                ' current values cannot be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleted(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' This runs before the delete is applied, so it is the last point where the row's
                ' current values can be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleting(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no deleted-state
                ' row is left for a later save. To record the deletion instead, call Delete on the
                ' row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. It is a
                ' sequence of any XSD-namespace content, occurring zero or more times, followed by
                ' one required diffgram element, with fixed attributes that name the DataSet
                ' namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs means unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with the default MaxOccurs of 1 means the diffgram element
                ' appears exactly once.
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
                ' This is the schema of the whole DataSet, not just this table, and it is the
                ' schema the caller's set must end up containing.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only a set that already has this target namespace can hold a duplicate, so the
                ' comparison is skipped otherwise.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is written once into s1, and each candidate is then written
                        ' into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so leftover bytes from a longer
                            ' earlier schema cannot distort the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Schemas of different sizes
                            ' cannot be identical, so their bytes are never compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' mismatch or at the end of s1. The empty loop body is intended,
                                ' since the condition does all the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already present, so the type is returned without
                                ' adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or every candidate differs, so the DataSet
                ' schema is added before the type is returned.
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
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' Each of these private fields backs the matching read-only Column property below and
            ''' holds the DataColumn for one column of this table.
            ''' </summary>
            Private columnqMasterFlag As System.Data.DataColumn
            
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnMarketValueDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnDevCostFC As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnBookValue As System.Data.DataColumn
            
            Private columnBookValue1Int As System.Data.DataColumn
            
            Private columnMarketValueSC As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
            Private columnRefMarketValueFC As System.Data.DataColumn
            
            Private columnLastMarketValue As System.Data.DataColumn
            
            Private columnExchgRate As System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnDRGainsStock As System.Data.DataColumn
            
            Private columnCRGainsStock As System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnDRGainsExchg As System.Data.DataColumn
            
            Private columnCRGainsExchg As System.Data.DataColumn
            
            Private columnTIncome As System.Data.DataColumn
            
            Private columnTRealisedGain As System.Data.DataColumn
            
            Private columnTRealisedGainFX As System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnValGains As System.Data.DataColumn
            
            Private columnCheckValReturn As System.Data.DataColumn
            
            Private columnRatio As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnValueYTM As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnDRAccruedInt As System.Data.DataColumn
            
            Private columnCRAccruedInt As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnDRAmortAccre As System.Data.DataColumn
            
            Private columnCRAmortAccre As System.Data.DataColumn
            
            Private columnDiminution As System.Data.DataColumn
            
            Private columnDRDiminution As System.Data.DataColumn
            
            Private columnCRDiminution As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            ''' <summary>
            ''' The name ends in an underscore-suffixed letter and is used exactly as it stands by
            ''' its accessor and column lookup.
            ''' </summary>
            Private columnBndCalc_c As System.Data.DataColumn
            
            Private columnExFaceValue As System.Data.DataColumn
            
            Private columnExPreAcq As System.Data.DataColumn
            
            Private columnExPreAcqSC As System.Data.DataColumn
            
            Private columnPreAcqSC As System.Data.DataColumn
            
            Private columnTestValue As System.Data.DataColumn
            
            Private columnvaHedgeTagKey As System.Data.DataColumn
            
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnfRefPrice As System.Data.DataColumn
            
            Private columniDelta As System.Data.DataColumn
            
            Private columnValFlag As System.Data.DataColumn
            
            Private columnDuration As System.Data.DataColumn
            
            Private columnMaturityProfit As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' This field and the five after it share their names with columns of
            ''' LorvoVexMasterExtHstDataTable, but they belong to this table's own column
            ''' collection.
            ''' </summary>
            Private columnqLoanAccCode As System.Data.DataColumn
            
            Private columnIntEarned As System.Data.DataColumn
            
            Private columnIntPaid As System.Data.DataColumn
            
            Private columnIntCapitalise As System.Data.DataColumn
            
            Private columnPenaltyIntPaid As System.Data.DataColumn
            
            Private columnExpensePaid As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass so the table is named when its columns and
                ' constraints are built. The name is also what the DataSet and XML serialization
                ' use to find the table.
                Me.TableName = "pvLorvoVexPositionMstExtHst"
                ' BeginInit and EndInit bracket InitClass, so work the base class defers during
                ' initialization is finished in one step at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the DataSet's setting.
                ' Otherwise this table keeps following the DataSet's value instead of fixing its
                ' own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, and the locale is copied only when
                ' the table overrides the DataSet's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The same rule applies to Namespace: it is set explicitly only when the source
                ' table's namespace differs from its DataSet's.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' MinimumCapacity is copied so the new table reserves the same initial row space.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores columns and rows. InitVars then
                ' binds the column fields by name, and InitClass is not called, because the
                ' columns already exist.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As System.Data.DataColumn
                Get
                    ' Returns the bound column object, or Nothing if the fields have not been
                    ' bound yet. Use it to refer to the column in expressions, sorts or Find
                    ' without hard-coding the name string.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
                    ' The CostSC and CostFC columns are separate columns, each with its own
                    ' accessor.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As System.Data.DataColumn
                Get
                    ' BookValue and BookValue1Int are distinct columns, so each accessor returns a
                    ' different DataColumn.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
                Get
                    ' Like every accessor above, this one only returns its backing field, so it
                    ' reflects whatever column was last bound to columnExchgRate.
                    Return Me.columnExchgRate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
