Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of LorvoVexPositionTrnRow)

            
            ''' <summary>
            ''' Typed row events for the position transaction table. Each one fires from the
            ''' matching On... override below, and only while at least one handler is attached.
            ''' </summary>
            ''' <summary>
            ''' Every row this table creates is a LorvoVexPositionTrnRow. The casts in the event
            ''' overrides below rely on that, and GetRowType has to return the same type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this override whenever it must make a row, for example from
                ' NewRow, and the builder it passes carries the link to this table. Handing the
                ' builder straight to the typed row constructor means rows made here are never
                ' plain DataRow objects, so the casts of e.Row further down hold for them.
                Return New LorvoVexPositionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' This must name the same type that NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' If the row class is ever renamed or replaced, this function and
                ' NewRowFromBuilder have to change together. Otherwise DataTable code that asks
                ' for the row type would disagree with the rows it actually gets.
                Return GetType(LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first. The typed event is then raised with the row cast to
            ''' LorvoVexPositionTrnRow and with the original action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' MyBase.OnRowChanged raises the untyped DataTable.RowChanged event. If one of its
                ' handlers throws, the exception leaves this method at once and the typed event
                ' below is never raised for that change.
                MyBase.OnRowChanged(e)
                ' The typed event and its row wrapper are only built when a handler is attached.
                If (Not (Me.LorvoVexPositionTrnRowChangedEvent) Is Nothing) Then
                    ' A new event argument object is built for each raise. It carries the row
                    ' already cast to the typed class and the DataRowAction unchanged, for example
                    ' Add after a new row is added or Change after an edit.
                    RaiseEvent LorvoVexPositionTrnRowChanged(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing handlers run before the change is committed. The base call comes first so
            ''' that DataTable's own RowChanging subscribers see the change before the typed ones
            ''' do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' An exception thrown by any RowChanging handler, untyped here or typed below,
                ' propagates out of this method and the pending change is not applied. Handlers on
                ' either event can therefore veto a change by throwing.
                MyBase.OnRowChanging(e)
                ' Visual Basic backs each event with a hidden field named after it with Event
                ' appended. That field stays Nothing until a handler is added with AddHandler or
                ' Handles, and that is what this test reads.
                If (Not (Me.LorvoVexPositionTrnRowChangingEvent) Is Nothing) Then
                    ' e.Action tells typed handlers what kind of change is pending, so one handler
                    ' can treat adds and edits differently.
                    RaiseEvent LorvoVexPositionTrnRowChanging(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This is raised after the row has been marked deleted. Handlers get the same row
            ''' object, not a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row state has already changed when this runs, so base and typed handlers
                ' both see the row after the delete, not before it.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionTrnRowDeletedEvent) Is Nothing) Then
                    ' Because the row is deleted by now, reading its current column values through
                    ' e.Row throws a DeletedRowInaccessibleException. Handlers that need the old
                    ' data have to ask for DataRowVersion.Original, where the row has one.
                    RaiseEvent LorvoVexPositionTrnRowDeleted(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This is raised before deletion, after the base handlers have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This runs before the row state changes, so the row's values are still readable
                ' here. An exception from a base handler stops the delete before the typed
                ' handlers are reached.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionTrnRowDeletingEvent) Is Nothing) Then
                    ' Typed Deleting handlers are the last point where the row's current values
                    ' can be read and where throwing can still abort the delete.
                    RaiseEvent LorvoVexPositionTrnRowDeleting(Me, New LorvoVexPositionTrnRowChangeEvent(CType(e.Row,LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The parameter type limits callers to rows of this typed table at compile time, but
            ''' not to rows of this table instance, and Rows.Remove throws when the row is not in
            ''' this table. Removing a row is the same as calling Delete and then AcceptChanges, so
            ''' the Deleting and Deleted overrides above still run for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionTrnRow(ByVal row As LorvoVexPositionTrnRow)
                ' Rows.Remove takes the row out of the table instead of marking it Deleted. Its
                ' removal therefore leaves no deleted row behind for change tracking or a
                ' DiffGram.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for this table. It builds a complex type that accepts an optional
            ''' inline XML Schema followed by a required DiffGram. It also makes sure the DataSet
            ''' schema is in xs, adding it only when no identical schema is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' This complex type is what XML serialization uses to describe the table's XML
                ' shape. It is given no name here, so whoever receives it embeds it where it is
                ' used.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                ' An XmlSchemaSequence fixes the order of its items, so in the XML the schema
                ' wildcard has to come before the DiffGram wildcard.
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A new DsProGenBo is built on every call, only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may come before the data. Decimal.MaxValue is how this
                ' object model means unbounded.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                ' This is the standard XML Schema namespace, so only elements from that namespace,
                ' such as an inline xs:schema, match this wildcard.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of zero lets the data arrive with no inline schema at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one DiffGram element after any schema.
                ' Content in both wildcards is validated only where a matching declaration is
                ' found.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                ' Only elements in the DiffGram namespace match here, such as the diffgram root
                ' element that DataSet writes when it writes in DiffGram mode.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is not set and keeps its default of one. Together with a MinOccurs of
                ' one, this allows exactly one DiffGram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes carry the DataSet namespace and the table type name. A
                ' reader can use them to map the XML back to this table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                ' A fixed attribute, if it appears in the XML, must carry exactly the value
                ' assigned below.
                attribute1.Name = "namespace"
                ' The value comes from the new instance built above, so it is the Namespace a
                ' fresh DsProGenBo starts with. A namespace changed later on some other instance
                ' is not reflected here.
                attribute1.FixedValue = ds.Namespace
                ' Attributes go into type.Attributes, outside the sequence, so they belong on the
                ' table element itself rather than among its child elements.
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This literal is the class name written as text. Renaming the class without
                ' updating it would leave the fixed value naming a type that no longer exists.
                attribute2.FixedValue = "LorvoVexPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached after the attributes. The order of these assignments
                ' does not matter, because nothing reads the type until it is returned.
                type.Particle = sequence
                ' GetSchemaSerializable is Protected on DataSet. This nested table class may call
                ' it on a DsProGenBo instance because it sits inside that class.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace can collide. If
                ' none are, the schema is added directly without any comparison.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the written DataSet schema for the whole comparison, while s2 is
                    ' refilled for each candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        ' This holds the candidate currently being compared and is reassigned on
                        ' every pass.
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once and compared against the written form
                        ' of each candidate. Equality is judged on the serialized bytes, not on
                        ' object identity.
                        dsSchema.Write(s1)
                        ' Schemas with a namespace argument returns only the schemas in xs whose
                        ' target namespace equals that of the DataSet schema, so only those are
                        ' compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' The loop ends either with the early Return on a match or once every
                        ' candidate has been compared without one.
                        Do While schemas.MoveNext
                            ' The enumerator is untyped and yields Object, so each item has to be
                            ' cast back to XmlSchema before it can be written.
                            schema = CType(schemas.Current,XmlSchema)
                            ' The same buffer is reused for each candidate. Truncating it here
                            ' stops bytes left over from a longer earlier schema from counting
                            ' toward this comparison.
                            s2.SetLength(0)
                            ' Both streams are filled by XmlSchema.Write, so the comparison is
                            ' always between two outputs of the same writer.
                            schema.Write(s2)
                            ' A length check first skips the byte loop for candidates that cannot
                            ' be identical. Schemas of different length are never treated as a
                            ' match.
                            If (s1.Length = s2.Length) Then
                                ' Writing leaves each stream positioned at its end. Both streams
                                ' are rewound so that ReadByte starts from the first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' This compares byte by byte until the end of s1 or the first
                                ' differing byte. Because the lengths are equal, reaching the end
                                ' of s1 means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match means xs already holds a byte-identical schema, so it
                                ' returns without adding a duplicate. If s1 were empty, any empty
                                ' candidate would also match here.
                                If (s1.Position = s1.Length) Then
                                    ' For two 5-byte schemas that differ at the third byte,
                                    ' reading that byte leaves s1.Position at 3 and the loop
                                    ' stops. Since 3 is not 5, the next candidate is tried. Only
                                    ' when all 5 bytes match does Position reach 5 and this Return
                                    ' run.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early Return when a
                        ' match is found.
                        If (Not (s1) Is Nothing) Then
                            ' The Finally block also closes the streams when Write or the
                            ' enumeration throws, not only on the two normal exits.
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when the namespace was absent or no candidate matched byte for byte.
                ' Both paths return the same type, so callers cannot tell whether a schema was
                ' added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Each column field is Nothing until InitClass or InitVars runs. The matching
            ''' read-only properties return the field as it stands, with no check.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' The order in which these fields are declared has no effect on the order of columns
            ''' in the table.
            ''' </summary>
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
            
            Private columnAmortYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterestSC As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAccIntFx As DataColumn
            
            Private columnDrAccIntFx As DataColumn
            
            Private columnCrAccIntFx As DataColumn
            
            Private columnAmortAccreationSC As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnAmortAccreFX As DataColumn
            
            Private columnDrAmortAccreFX As DataColumn
            
            Private columnCrAmortAccreFX As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnECLTest As DataColumn
            
            Private columnValMethod As DataColumn
            
            Private columnWTHTax As DataColumn
            
            Private columnDrWTHTax As DataColumn
            
            Private columnCrWTHTax As DataColumn
            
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
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnCshMstAccruedValuation As DataColumn
            
            Private columnPreAcqFC As DataColumn
            
            Private columnGLPrefix As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' A new column needs a field like these and a matching read-only property. The field
            ''' stays Nothing unless InitClass or InitVars assigns it.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table name is assigned before initialization starts. Column setup runs between
            ''' BeginInit and EndInit, so its settings take effect together when EndInit is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New leaves the table with no columns and no rows. Everything that gives
                ' it shape comes after this call.
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHst"
                Me.BeginInit
                ' Of the three constructors here, only this one calls InitClass. The other two
                ' never do.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing table. Only CaseSensitive, Locale and Namespace
            ''' values that differ from the owning DataSet are copied, so matching values keep
            ''' following the DataSet. The table must belong to a DataSet, because table.DataSet is
            ''' read without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor calls neither InitClass nor InitVars. After it returns, every
                ' column field is Nothing, and each ...Column property returns Nothing until
                ' InitVars runs.
                MyBase.New
                ' TableName is copied unconditionally, unlike the three properties compared below.
                Me.TableName = table.TableName
                ' If the values are equal, nothing is set here, and the property keeps inheriting
                ' from the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' For a table with locale en-US in a DataSet with locale de-DE, the names
                    ' "en-US" and "de-DE" differ, so the table's own locale is copied.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                ' Columns and rows are not copied by this constructor.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes storage for rows. It neither copies nor adds any.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base rebuilds the table from info, but the private
            ''' column fields are not part of that data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from info. InitVars then points
                ' the private fields at the columns it restored.
                MyBase.New(info, context)
                ' This has to run before any ...Column property is used. Until then those
                ' properties return Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object so callers can refer to it without a name lookup. The
            ''' properties below follow the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' There is no setter, so code outside the class cannot swap the column. The
                    ' field changes only inside the class.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' The same DataColumn object is returned on every call, so a ColumnChanged
                    ' handler can test e.Column Is HistoryDateColumn to react to just this column.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' On an instance built by the Friend constructor, this returns Nothing until
                    ' InitVars has run. The same holds for every column property here.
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
                    ' Passing this object to DataRow.IsNull or to the row indexer reaches the
                    ' column directly, without searching Columns by name.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    Return Me.columnTIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' Comparing column objects with Is is more robust than comparing names, since
                    ' ColumnName can be changed at run time while the object stays the same.
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
                Get
                    ' A column obtained here is tied to this table instance. Using it with a row
                    ' from another LorvoVexPositionMstHstDataTable instance makes the row indexer
                    ' throw, because the column belongs to a different table.
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for the position master history table. They mirror the transaction
            ''' table events, with LorvoVexPositionMstHstRow as the row type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowChanging As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Like each event here, this is backed by a hidden field named with Event appended,
            ''' here LorvoVexPositionMstHstRowChangedEvent, which is Nothing while no handler is
            ''' attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowChanged As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' All four events use the LorvoVexPositionMstHstRowChangeEventHandler delegate, so one
            ''' method with that signature can be attached to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowDeleting As LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers are attached with AddHandler and detached with RemoveHandler. While
            ''' attached, the table holds a reference to each handler's target object.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionMstHstRowDeleted As LorvoVexPositionMstHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
