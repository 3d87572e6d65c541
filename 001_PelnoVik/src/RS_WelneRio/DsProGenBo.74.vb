Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' Overrides the hook DataTable calls before a proposed change to one of this table's
            ''' rows is applied, and relays it as the typed Changing event. An exception thrown by a
            ''' handler of either event propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first. The typed event is raised only after it returns,
                ' and only when a handler is attached.
                MyBase.OnRowChanging(e)
                ' VB keeps each event's delegate list in a hidden field named after the event with
                ' an Event suffix. The field is Nothing while no handler is attached, so this test
                ' avoids building the event argument object when nobody listens.
                If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangingEvent) Is Nothing) Then
                    ' The cast throws if e.Row is not a row of this table's typed row class.
                    RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the DataTable hook that runs after a row of this table has been marked
            ''' Deleted to the typed RowDeleted event. It follows the same check-then-raise order as
            ''' OnRowChanging.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state. Handlers reading its current
                ' column values get a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                ' With no subscriber, only the base DataTable handling runs and no typed argument
                ' object is created.
                If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeletedEvent) Is Nothing) Then
                    ' e.Action is forwarded exactly as the DataTable supplied it, so handlers see
                    ' Delete on this path.
                    RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays the DataTable hook that runs at the start of a row deletion to the typed
            ''' RowDeleting event. It pairs with OnRowDeleted, which fires once the row's state has
            ''' changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion takes effect, so handlers can still read the row's
                ' values here.
                MyBase.OnRowDeleting(e)
                ' Same null test on the hidden delegate field as in the other two overrides.
                If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeletingEvent) Is Nothing) Then
                    ' The cast relies on every row in this table being of the typed row class,
                    ' which holds when rows are created through this table.
                    RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The parameter type limits callers at compile time to rows of this table's typed
            ''' class. The change is not recorded the way row.Delete would record it, so a later
            ''' update pass has nothing to send for this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' Rows.Remove drops the row from the collection entirely. Unlike row.Delete, no
                ' Deleted row is left behind to record the removal as a change.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type describing this table: a sequence of two wildcards plus
            ''' two fixed attributes. As a side effect it registers the dataset's schema in xs
            ''' unless a byte-identical copy is already present. The same type object is returned on
            ''' both paths; only the contents of xs differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Returned to the caller once its attributes and particle have been filled in
                ' below.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                ' A sequence keeps its items in the order they are added, so the optional schema
                ' element must come before the diffgram element.
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the serializable schema.
                ' Rows in any caller's dataset play no part here.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' processed laxly. An inline schema ahead of the data is therefore optional.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Limits the first wildcard to elements in the XML Schema namespace, such as an
                ' inline schema element.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of 0 lets a document with no inline schema still match.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, a validator checks the elements it has declarations for and
                ' skips the rest without raising an error.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Added first, so any schema element precedes the diffgram element in document
                ' order.
                sequence.Items.Add(any1)
                ' The second wildcard must appear exactly once (minimum 1, default maximum 1). It
                ' takes one element from the diffgram namespace, which carries the row data and
                ' its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' Lax again, so the row elements inside the diffgram are checked only where
                ' matching declarations exist.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                ' Added second, completing the two-item sequence.
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a consumer of the schema
                ' tie the data back to this table type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Read from the fresh dataset instance, so the fixed value is the dataset's
                ' configured Namespace and not that of any live caller dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must match the table class name. Renaming the class without
                ' updating the string puts the two out of step.
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence is attached only here, after both wildcards have been added to it.
                type.Particle = sequence
                ' The target namespace of this schema is the key used to look up existing schemas
                ' in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds a schema under the dataset's target namespace, each one
                ' is written out and compared byte by byte with this dataset's schema. A match
                ' returns early without adding, so the same schema is not registered twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both buffers are created before the Try so the Finally block can close them
                    ' whether the loop returns early, finishes, or throws.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' s2 is a scratch buffer reused for every candidate schema in the loop below.
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    ' The Try covers all the writes and the comparison loop, so the streams are
                    ' closed even if a schema fails to serialize.
                    Try 
                        ' Holds the current candidate and is overwritten on each pass.
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once. Each candidate is written into s2
                        ' and compared against this single copy.
                        dsSchema.Write(s1)
                        ' Candidates are limited to schemas sharing the dataset's target
                        ' namespace. Schemas under other namespaces are never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' MoveNext returns False after the last candidate. Control then leaves the
                        ' loop with no match and reaches xs.Add.
                        Do While schemas.MoveNext
                            ' The collection returned by Schemas for a namespace holds XmlSchema
                            ' objects, so the cast matches what the enumerator yields.
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Truncating it first keeps bytes
                            ' from a longer earlier schema out of the comparison.
                            s2.SetLength(0)
                            ' Serializes the candidate as XML into the now-empty s2, leaving its
                            ' position at the end of the written bytes.
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate whose
                            ' size differs.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were just written and sit at their ends, so they
                                ' are rewound before reading.
                                s1.Position = 0
                                ' s2 is rewound in step with s1, so byte n of one is compared with
                                ' byte n of the other.
                                s2.Position = 0
                                
                                ' The loop body is empty because ReadByte in the condition
                                ' advances both streams. For two 5-byte streams that differ at
                                ' byte 1, the loop reads bytes 0 and 1 and then stops with
                                ' s1.Position at 2, so the test below fails and the next candidate
                                ' is tried. For identical streams it stops when s1.Position
                                ' reaches 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A match is taken to be s1 having been read to its end.
                                If (s1.Position = s1.Length) Then
                                    ' An early return leaves through the Finally block, so both
                                    ' buffers are closed and xs is left unchanged.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no compared schema matched, or when none exists under that
                ' namespace.
                xs.Add(dsSchema)
                ' Reached after xs.Add. The caller gets the same type object that the early return
                ' would have given.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
            
            ''' <summary>
            ''' Each column field is returned unchanged by its matching Column property and stays
            ''' Nothing until it is assigned.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnTTLUnit As Global.System.Data.DataColumn
            
            Private columnNewMarketValueSC As Global.System.Data.DataColumn
            
            Private columnTotalFreezeUnit As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a standalone empty table with this table's name and its column set. It does
            ''' not belong to any DataSet until it is added to one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Runs the parameterless base constructor before any name or column is set.
                MyBase.New
                ' The table name is set before the columns are built, so the name is in place
                ' while InitClass runs.
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund"
                ' InitClass runs between BeginInit and EndInit, so the DataTable's initialization
                ' is completed once, at EndInit, after all columns exist.
                Me.BeginInit
                ' Column setup happens inside the BeginInit/EndInit bracket, so it is complete
                ' before the constructor returns.
                Me.InitClass
                ' A caller that receives this table never sees it half-initialized.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing DataTable. No columns or rows come from
            ''' the source here. Because table.DataSet is read in every comparison below, the source
            ''' table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor runs before any setting is copied.
                MyBase.New
                ' The table name is copied whatever the DataSet holds.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet. Left unset, they follow whichever DataSet this table joins later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, a case-sensitive source table in a case-insensitive DataSet
                    ' keeps its case sensitivity in the new table.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names rather than as object references.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' For example, a source table using the en-US locale inside a DataSet using
                    ' de-DE has different locale names, so en-US is copied. If both were en-US,
                    ' nothing would be copied.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Copied only when the source table overrides its DataSet's namespace.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is the number of rows the table reserves room for before it
                ' grows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized instance is read back. The base constructor restores the
            ''' table's contents from info.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The base constructor cannot assign this class's private column fields. They stay
                ' Nothing unless InitVars sets them after the base has restored the Columns
                ' collection.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the stored DataColumn object itself. Callers can use it
            ''' with row indexers or read its metadata, such as DataType or AllowDBNull, without
            ''' looking the column up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field as it stands, so this is Nothing if the field was never
                    ' assigned.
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
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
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
            
            ''' <summary>
            ''' Like every other Column property here, this only reads its field and never creates
            ''' or looks up a column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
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
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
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
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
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
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TTLUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTTLUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewMarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalFreezeUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalFreezeUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' This is the last column accessor. Adding a column means adding a matching
                    ' field and property and assigning the field wherever the others are assigned.
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides the row count from designers and property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count mirrors Rows.Count, so for an empty table it is 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the default property, it lets callers write table(i) and get a typed row without
            ''' a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
                Get
                    ' An index outside 0 to Count - 1 makes the Rows indexer throw. The result is
                    ' cast to the typed row class.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events pass the typed row with the change action. Subscribing to them is
            ''' optional.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanging As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same handler type as the Changing event, so one method can subscribe to all
            ''' three of these events and switch on the row change action it receives.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChanged As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
            
            ''' <summary>
            ''' VB backs this event with a hidden field named after it with an Event suffix, the
            ''' kind of field the null tests in the row-event overrides read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowDeleting As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
