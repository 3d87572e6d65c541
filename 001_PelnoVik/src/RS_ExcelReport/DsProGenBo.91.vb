' Extends the DsProGenBo DataSet with two nested typed tables, LorvoVexPositionTrnDataTable and
' LorvoVexPositionMstHstDataTable. For LorvoVexPositionTrnDataTable it adds the row class, the
' row-event plumbing and an XML schema provider. Each row-event override lets the DataTable base
' raise its untyped event first, then raises a typed event that carries the row cast to
' LorvoVexPositionTrnRow. The schema method returns a wildcard complex type and adds the DataSet's
' schema to the caller's XmlSchemaSet, unless a schema that writes out the same bytes is already
' there. LorvoVexPositionMstHstDataTable keeps one private DataColumn field per column and exposes
' each through a read-only property. Its three constructors run InitClass inside
' BeginInit/EndInit, copy table-level settings from another table, or call InitVars after
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Tells the DataTable base which class its rows are. The base uses this type as the
            ''' element type when it allocates row arrays, so the arrays it hands out hold
            ''' LorvoVexPositionTrnRow objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row in this table has been added, changed, committed or rolled back.
            ''' e.Action says which of these happened, and it is passed unchanged to the typed
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before handlers of LorvoVexPositionTrnRowChanged. Without this call, RowChanged
                ' would go silent for every listener that uses the plain DataTable events.
                MyBase.OnRowChanged(e)
                ' CType throws InvalidCastException if e.Row is not a LorvoVexPositionTrnRow. In
                ' that case the typed event is not raised, although the untyped one already was.
                RaiseEvent LorvoVexPositionTrnRowChanged(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a proposed change is applied. An exception thrown by either the untyped
            ''' RowChanging handlers or the typed handlers propagates out of here and stops the
            ''' change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The untyped handlers see the pending change first, so if one of them throws, the
                ' typed LorvoVexPositionTrnRowChanging handlers never run.
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexPositionTrnRowChanging(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted. Reading the row's current values at that
            ''' point throws DeletedRowInaccessibleException, so typed handlers must read through
            ''' DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed event gets the same e.Action as the base event, so a handler can tell
                ' which operation caused the deletion notice without a second lookup.
                RaiseEvent LorvoVexPositionTrnRowDeleted(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs while the row's values are still readable and before the deletion is applied.
            ''' As with OnRowChanging, a handler that throws stops the deletion, and the typed
            ''' handlers run only after the untyped ones return.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexPositionTrnRowDeleting(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row at once through Rows.Remove, which acts as Delete followed by
            ''' AcceptChanges. The row leaves the collection and no Deleted state is left for a
            ''' later adapter update to send. To keep a pending deletion instead, use the row's own
            ''' Delete method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionTrnRow(ByVal row As LorvoVexPositionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema type for the table when it is serialized by XmlSerializer: an
            ''' open content model plus two fixed attributes that name the DataSet namespace and the
            ''' table class. As a side effect, xs may be changed, because the DataSet's own schema
            ''' is added to it when no matching copy is found there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema. No rows are loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: any number of elements from the XML Schema namespace, from zero
                ' up to Decimal.MaxValue, which is how XmlSchemaParticle represents an unbounded
                ' maximum. Lax processing validates an element only where a matching declaration
                ' is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one required element from the diffgram namespace.
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1. The diffgram is the format
                ' a DataSet uses to write rows together with their change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a schema consumer can see which DataSet
                ' namespace and which table class the wildcard content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only after both wildcards are in it. In a sequence,
                ' order matters: elements from the XML Schema namespace must come before the
                ' single diffgram element.
                type.Particle = sequence
                ' GetSchemaSerializable returns the DataSet's schema as an XmlSchema. Its
                ' TargetNamespace is the key used to look for copies already held in xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when xs already holds a schema with that
                ' target namespace. Otherwise control goes straight to adding dsSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once into s1, and each candidate from xs is written
                        ' into s2. Both sides are therefore compared in the same serialized text
                        ' form, not as object graphs.
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) can return more than one schema for the same
                        ' target namespace, and each one is tried in turn until one matches.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes left over
                            ' from a longer earlier candidate cannot distort the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap filter. For example, if dsSchema writes
                            ' 4,210 bytes and a candidate writes 4,198, the candidate is skipped
                            ' without reading a single byte. Only equal lengths go on to the byte
                            ' loop.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end. Without this, the loop condition would find s1 already
                                ' at its end, and any candidate of the same length would be
                                ' treated as a match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first pair of
                                ' bytes that differ, or when s1 runs out. The loop body is empty
                                ' because the ReadByte comparison in the condition does all the
                                ' work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The type is returned
                                ' without adding dsSchema, so xs does not receive a second copy of
                                ' a schema it already holds.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every path out of the Try, including the early Return inside the
                        ' loop, so both memory streams are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under this target namespace, or when none of the
                ' schemas there matched byte for byte. Only then is the DataSet schema added to
                ' the caller's set.
                xs.Add(dsSchema)
                ' Both return paths hand back the same kind of type, built identically. The only
                ' difference between them is whether xs was changed.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn that the matching ...Column property returns. Like
            ''' any field, it is Nothing until assigned, so a property read before that returns
            ''' Nothing. Because the fields are private, outside code can read the column objects
            ''' but cannot replace them.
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
            
            ''' <summary>
            ''' The DataColumn references in this group are independent. A value stored under one
            ''' column is not tied to the values under the others unless an Expression is set on a
            ''' column.
            ''' </summary>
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
            
            Private columnAmortYTM As System.Data.DataColumn
            
            Private columnValueYTM As System.Data.DataColumn
            
            Private columnAccruedInterestSC As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnDRAccruedInt As System.Data.DataColumn
            
            Private columnCRAccruedInt As System.Data.DataColumn
            
            Private columnAccIntFx As System.Data.DataColumn
            
            Private columnDrAccIntFx As System.Data.DataColumn
            
            Private columnCrAccIntFx As System.Data.DataColumn
            
            Private columnAmortAccreationSC As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnDRAmortAccre As System.Data.DataColumn
            
            Private columnCRAmortAccre As System.Data.DataColumn
            
            Private columnAmortAccreFX As System.Data.DataColumn
            
            Private columnDrAmortAccreFX As System.Data.DataColumn
            
            Private columnCrAmortAccreFX As System.Data.DataColumn
            
            Private columnDiminution As System.Data.DataColumn
            
            Private columnDRDiminution As System.Data.DataColumn
            
            Private columnCRDiminution As System.Data.DataColumn
            
            Private columnECLTest As System.Data.DataColumn
            
            Private columnValMethod As System.Data.DataColumn
            
            Private columnWTHTax As System.Data.DataColumn
            
            Private columnDrWTHTax As System.Data.DataColumn
            
            Private columnCrWTHTax As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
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
            
            Private columnqInvType As System.Data.DataColumn
            
            Private columnBCC As System.Data.DataColumn
            
            Private columnCshMstAccruedValuation As System.Data.DataColumn
            
            Private columnPreAcqFC As System.Data.DataColumn
            
            Private columnGLPrefix As System.Data.DataColumn
            
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnKeyInDate As System.Data.DataColumn
            
            Private columnKeyInBy As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table. TableName is set first, then InitClass runs between BeginInit
            ''' and EndInit, so the table treats that work as a single initialization that EndInit
            ''' completes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table is found in DataSet.Tables under this name and is written to XML under
                ' it, so changing the literal changes both.
                Me.TableName = "LorvoVexPositionMstHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a typed table from an existing table, copying only table-level settings; no
            ''' columns or rows are taken from it. The table must belong to a DataSet, because its
            ''' settings are compared against table.DataSet, and a Nothing DataSet there throws
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when the source table overrides its DataSet's value.
                ' CaseSensitive, Locale and Namespace that are left unset on this table follow
                ' whichever DataSet it is later added to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string. For example, en-US against
                ' en-US counts as equal even when the two CultureInfo objects are different
                ' instances, and then nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Runs during deserialization. The base constructor rebuilds the table from info, and
            ''' InitVars then runs against that rebuilt table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object itself, not its name. Indexing a row with it, as in
            ''' row(Me.qMasterFlagColumn), skips the name lookup that row("qMasterFlag") would do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' Code that holds this DataColumn object keeps working if the column's ColumnName is
            ''' later changed. Code that indexes rows by the name string does not.
            ''' </summary>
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
            
            ''' <summary>
            ''' Pass the column to DataRow.IsNull before reading, because converting a DBNull value
            ''' to a value type with CType throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' row(BookValueColumn, DataRowVersion.Original) reads the value as it was before any
            ''' change not yet accepted. A newly added row has no original version, so for such a
            ''' row this throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' Only the column reference is read-only. Changing settings such as DefaultValue or
            ''' AllowDBNull through it alters the live table schema for every row, and setting
            ''' AllowDBNull to False while nulls are present throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.RowFilter and Sort take strings, so pass TIncomeColumn.ColumnName rather
            ''' than the column object there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.IndexOf(PurchaseYTMColumn) gives the column's ordinal when positional access
            ''' is needed. That ordinal follows the order in which columns were added to the table,
            ''' not the order of these properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' The table's ColumnChanging and ColumnChanged events report the affected DataColumn.
            ''' Comparing e.Column with AccruedInterestColumn by reference picks out changes to this
            ''' column only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute needs a column name inside its expression string, as in
            ''' Compute("Sum(" &amp; AmortAccreationSCColumn.ColumnName &amp; ")", ""), so the
            ''' object has to be turned into its name there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only like the accessors above: a caller can adjust the column's settings but
            ''' cannot swap in a different DataColumn through this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the table's row events for LorvoVexPositionMstHstRow. A handler
            ''' receives the row already as that type, with no cast.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowChanging As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Shares one handler delegate type with the other three events, so a single method
            ''' with that signature can be attached to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowChanged As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Attach a handler with AddHandler and AddressOf. RaiseEvent on this event does
            ''' nothing when no handler is attached, so raising it needs no Nothing check.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowDeleting As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Remove handlers with RemoveHandler once the subscriber is no longer needed, because
            ''' the table keeps a reference to every attached delegate and keeps that subscriber
            ''' alive.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowDeleted As LorvoVexPositionMstHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
