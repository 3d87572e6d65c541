' Holds part of the DsProGenBo typed DataSet, with two nested typed tables. The first table's
' setup builds nine required columns with a three-column primary key. Its rows are created only as
' its own row class, and the four base row change and delete notifications are passed on as typed
' events. Its shared schema method returns an XML schema type and adds the dataset schema to the
' caller's schema set unless a comparison finds a match already there. The second table declares
' its column fields and four typed events, and offers three ways to construct it: new, from
' another table's settings, or from serialized data. It also exposes read-only accessors that hand
' back those column fields.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Builds the table's columns and rules in a fixed order: each column is created and
            ''' added, then the unique constraint over three of them, then the null and length
            ''' settings. The constraint has to come after the adds because it takes the column
            ''' objects themselves, and they must already belong to this table when the constraint
            ''' is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression (the Nothing argument) and
                ' MappingType.Element, so it stores values rather than computing them and is
                ' written as a child element, not an attribute, when the dataset is written to
                ' XML.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate is typed Date and is one of the three key columns below, so two rows
                ' with the same flag and ID are told apart only by this value, compared in full
                ' including its time part.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqLoanAccCode = New Global.System.Data.DataColumn("qLoanAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLoanAccCode)
                ' The five amount columns from here on are Decimal, so sums over them avoid binary
                ' floating-point rounding; for example 0.1 plus 0.2 held in these columns gives
                ' exactly 0.3.
                Me.columnIntEarned = New Global.System.Data.DataColumn("IntEarned", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntEarned)
                Me.columnIntPaid = New Global.System.Data.DataColumn("IntPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntPaid)
                Me.columnIntCapitalise = New Global.System.Data.DataColumn("IntCapitalise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIntCapitalise)
                Me.columnPenaltyIntPaid = New Global.System.Data.DataColumn("PenaltyIntPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPenaltyIntPaid)
                Me.columnExpensePaid = New Global.System.Data.DataColumn("ExpensePaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpensePaid)
                ' The True argument makes this constraint the table's primary key as well as a
                ' uniqueness rule. Adding a row whose qMasterFlag, HistoryDate and qMasterID all
                ' equal those of an existing row throws ConstraintException. A row that shares
                ' only two of the three, such as the same flag and ID on another date, is
                ' accepted. Rows.Find on this table therefore takes those three values, in that
                ' order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Every column in this table rejects DBNull, and none sets a default value. A row
                ' from NewLorvoVexMasterExtHstRow must therefore have all nine fields assigned before
                ' it is added, or Rows.Add throws NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits qMasterID to 100 characters; assigning a longer string throws
                ' an ArgumentException rather than cutting the value to fit.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqLoanAccCode.AllowDBNull = false
                ' qLoanAccCode is held to 15 characters in the same way, so a 16-character code is
                ' rejected when it is assigned to the field, before the row is ever added.
                Me.columnqLoanAccCode.MaxLength = 15
                Me.columnIntEarned.AllowDBNull = false
                Me.columnIntPaid.AllowDBNull = false
                Me.columnIntCapitalise.AllowDBNull = false
                Me.columnPenaltyIntPaid.AllowDBNull = false
                Me.columnExpensePaid.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' NewRow returns a detached row with this table's column layout. It is not in Rows,
            ''' raises no change events and is not checked against the key until Rows.Add is called,
            ''' so discarding it leaves the table unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtHstRow() As LorvoVexMasterExtHstRow
                Return CType(Me.NewRow,LorvoVexMasterExtHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates comes through here, whether by NewRow or while
                ' loading data. That is why the casts in the event overrides and in
                ' NewLorvoVexMasterExtHstRow hold.
                Return New LorvoVexMasterExtHstRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it builds arrays of rows, such as the array
            ''' Select returns, so such an array can be cast to LorvoVexMasterExtHstRow() as well as
            ''' read as DataRow().
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexMasterExtHstRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers of the plain DataTable.RowChanged event run
            ''' before handlers of the typed event. e.Action tells which change happened, for
            ''' example DataRowAction.Add after Rows.Add, or DataRowAction.Change after a field of
            ''' an added row is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' LorvoVexMasterExtHstRowChangedEvent is the backing delegate Visual Basic creates
                ' for the event. Testing it first means the typed argument object is built only
                ' when a handler is subscribed.
                If (Not (Me.LorvoVexMasterExtHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanged(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging arrives before the change is applied; as in OnRowChanged, the untyped
            ''' handlers run first and the typed event follows with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowChanging(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time RowDeleted fires, a row that had been accepted is in the Deleted state.
            ''' Handlers that read its fields must ask for DataRowVersion.Original, because reading
            ''' the current version throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleted(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires while the row still holds its current values, so it is the last
            ''' point at which handlers can read them with the default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtHstRowDeleting(Me, New LorvoVexMasterExtHstRowChangeEvent(CType(e.Row,LorvoVexMasterExtHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, the same as calling Delete and
            ''' then AcceptChanges on it. No deleted row is left for a data adapter to send to the
            ''' database, so use row.Delete when the deletion has to be saved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table as a wrapper around dataset
            ''' content. The type allows any number of elements from the XML Schema namespace,
            ''' followed by one diffgram element, both processed laxly. Along the way it checks xs
            ''' for the DsProGenBo schema and adds it when the comparison below finds no match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created on every call only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' This wildcard allows zero to any number of elements from the XML Schema
                ' namespace, so an inline schema may or may not come before the data.
                ' Decimal.MaxValue as MaxOccurs means unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs is set to 1 and MaxOccurs keeps its default of 1, so exactly one
                ' element from the diffgram namespace must follow.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two attributes carry fixed values, the dataset's namespace and the table
                ' class name, tying any instance of this type to that dataset namespace and that
                ' table type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexMasterExtHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable gives the schema of the whole DsProGenBo dataset, not just
                ' this table, so that whole schema is what gets compared and added to xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under the same target namespace, they are compared
                ' with dsSchema before anything is added. With no such schema, the code goes
                ' straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams live in memory only: s1 receives dsSchema's written form once,
                    ' and s2 is refilled for each candidate schema.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) yields every schema in the set with that target
                        ' namespace, so several candidates may be checked; the loop returns at the
                        ' first one that gets through the comparison.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each write, so bytes from a longer
                            ' earlier candidate cannot remain after a shorter one and distort the
                            ' length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate of a
                            ' different size; for example, a 4,000-byte dsSchema is never walked
                            ' against a 3,990-byte candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both writes left their streams positioned at the end, so they
                                ' are rewound to the start before byte pairs are read.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and continues while
                                ' the two are equal, moving s1's position forward. The loop body
                                ' is empty because the reads in the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its length, the search ends and
                                ' the type is returned without adding dsSchema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both streams are
                        ' closed whichever way the method leaves.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs held no schema under this namespace, or when no candidate got
                ' through the comparison; dsSchema is then added to the caller's set.
                xs.Add(dsSchema)
                ' The same type object is returned on both paths; the only difference between them
                ' is whether xs gained dsSchema.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)
            
            ''' <summary>
            ''' These are the backing fields for the pvLorvoVexPositionMstExtHst columns, and each
            ''' ...Column property returns one of them. The first three names match the key columns
            ''' of LorvoVexMasterExtHstDataTable.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Five groups of three fields share a stem and end with a DR field and a CR field:
            ''' this one and the two after it, the Exchg group that follows, and the AccruedInt,
            ''' AmortAccre and Diminution groups further down. Each field is a separate DataColumn
            ''' with its own property.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnTIncome As Global.System.Data.DataColumn
            
            Private columnTRealisedGain As Global.System.Data.DataColumn
            
            Private columnTRealisedGainFX As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TUnrealisedGainsStock and TUnrealisedGainsExchg repeat stems of earlier fields with
            ''' a T in front, but they are distinct columns, so code that sets one does not touch
            ''' the other.
            ''' </summary>
            Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            Private columnValFlag As Global.System.Data.DataColumn
            
            Private columnDuration As Global.System.Data.DataColumn
            
            Private columnMaturityProfit As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' These six names are the same as the account interest columns of
            ''' LorvoVexMasterExtHstDataTable.
            ''' </summary>
            Private columnqLoanAccCode As Global.System.Data.DataColumn
            
            Private columnIntEarned As Global.System.Data.DataColumn
            
            Private columnIntPaid As Global.System.Data.DataColumn
            
            Private columnIntCapitalise As Global.System.Data.DataColumn
            
            Private columnPenaltyIntPaid As Global.System.Data.DataColumn
            
            Private columnExpensePaid As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each Event declaration also gives the class a hidden field named with an Event
            ''' suffix, such as pvLorvoVexPositionMstExtHstRowChangingEvent. That field holds the
            ''' subscribed handlers and is Nothing while there are none, which is what a raise guard
            ''' like the first table's tests.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstExtHstRowChanging As pvLorvoVexPositionMstExtHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstExtHstRowChanged As pvLorvoVexPositionMstExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' All four events use the same handler type, so one method with that signature can be
            ''' subscribed to any or all of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstExtHstRowDeleting As pvLorvoVexPositionMstExtHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstExtHstRowDeleted As pvLorvoVexPositionMstExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' Builds a standalone table. The name is set first, then InitClass runs between
            ''' BeginInit and EndInit, so the table is marked as being initialized while that setup
            ''' runs, and EndInit closes that phase.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstExtHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns, rows or
            ''' constraints. table.DataSet is read without a check, so the source table must belong
            ''' to a dataset or a NullReferenceException follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its own dataset. Where the source simply follows its dataset, nothing is set
                ' here, and this table can follow whichever dataset it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name: a source table on "fr-FR" in a dataset on "en-US"
                ' has its locale copied, while one on "en-US" in an "en-US" dataset copies
                ' nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, whatever the source's
                ' dataset holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is rebuilt from serialized data: the base constructor restores
            ''' the table from info, and InitVars runs only after that restore is done. The column
            ''' properties return fields rather than looking names up, which is why the step after
            ''' the restore matters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored DataColumn without a lookup by name, so row(qMasterFlagColumn)
            ''' skips the name search that row("qMasterFlag") makes; it returns whatever the field
            ''' holds at the time of the call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Filters built with Select or a DataView RowFilter refer to this column by name, with
            ''' date literals between # signs, for example "PurchaseDate &gt;= #1/31/2020#".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the field's object itself, so a setting changed through it, such as
            ''' AllowDBNull or MaxLength, changes that column object for every use of it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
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
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Compute takes the column by name, as in Compute("Sum(CostSC)", ""), and returns an
            ''' Object that is DBNull when no rows match, so the result must be checked before it is
            ''' converted to a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' DataView Sort and RowFilter take strings, so pass MarketValueSCColumn.ColumnName
            ''' rather than the column object when sorting or filtering on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' DRGainsStockColumn and CRGainsStockColumn return different fields, so code that
            ''' needs both sides of the pair must read each one on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            ''' <summary>
            ''' Returns a different field from UnrealisedGainsStockColumn even though the two names
            ''' share a stem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' A lookup through Columns by string needs the name exactly as the table holds it;
            ''' this property avoids that by handing back the field directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the CR field of the AmortAccre group; its DR partner comes from
            ''' DRAmortAccreColumn, and the group's first field from AmortAccreationColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
