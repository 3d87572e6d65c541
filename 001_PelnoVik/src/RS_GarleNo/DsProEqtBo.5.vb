' Defines, inside the DsProEqtBo DataSet, two typed DataTable classes whose rows are always cast
' to their own row types. The first table sends typed row adds and removals to its Rows
' collection, re-raises the base row-change notifications as typed events carrying the typed row,
' and supplies the XML schema type that serializers use, adding the owning DataSet's schema to the
' caller's schema set on the way. The second table keeps one private DataColumn field per column
' and exposes each through a read-only property. It has three constructors: a default one that
' names the table and runs InitClass between BeginInit and EndInit, one that copies table-level
' settings from an existing table, and one used during deserialization that only rebinds the
' column fields through InitVars.
Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoEqtEvtDeclareTrnLookUpDataTable
            Inherits TypedTableBase(Of pBoEqtEvtDeclareTrnLookUpRow)
            
            ''' <summary>
            ''' VB gives each declared event a hidden backing delegate field named with an Event
            ''' suffix, such as pBoEqtEvtDeclareTrnLookUpRowDeletedEvent, which OnRowDeleted below
            ''' tests for Nothing before raising this event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoEqtEvtDeclareTrnLookUpRowDeleted As pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoEqtEvtDeclareTrnLookUpRow(ByVal row As pBoEqtEvtDeclareTrnLookUpRow)
                ' The row should come from NewpBoEqtEvtDeclareTrnLookUpRow on this same table;
                ' DataRowCollection.Add throws an ArgumentException for a row that already belongs
                ' to this or another table, and it also throws when the row breaks a constraint.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoEqtEvtDeclareTrnLookUpRow() As pBoEqtEvtDeclareTrnLookUpRow
                ' NewRow builds the row through NewRowFromBuilder below, so the cast to the typed
                ' row always succeeds for rows this table creates.
                Dim rowpBoEqtEvtDeclareTrnLookUpRow As pBoEqtEvtDeclareTrnLookUpRow = CType(Me.NewRow,pBoEqtEvtDeclareTrnLookUpRow)
                ' The value array is empty because InitClass in this table adds no columns, so the
                ' array of zero values matches the zero columns the row has.
                Dim columnValuesArray() As Object = New Object(-1) {}
                ' Assigning ItemArray walks only the supplied values, so with a zero-length array
                ' no column value changes and the row keeps its defaults.
                rowpBoEqtEvtDeclareTrnLookUpRow.ItemArray = columnValuesArray
                ' The row is attached only after its values are set, so handlers of the Changing
                ' and Changed events see a complete row with the Add action.
                Me.Rows.Add(rowpBoEqtEvtDeclareTrnLookUpRow)
                ' The caller receives the attached row, so any later edit to it changes the table
                ' directly and counts as a row change.
                Return rowpBoEqtEvtDeclareTrnLookUpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone gets its new instance from CreateInstance below and then copies
                ' the schema but no rows, so the result is already this typed class.
                Dim cln As pBoEqtEvtDeclareTrnLookUpDataTable = CType(MyBase.Clone,pBoEqtEvtDeclareTrnLookUpDataTable)
                ' InitVars must run on the clone so that any column fields it keeps refer to the
                ' clone's own columns rather than the source table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Clone and Copy on the base DataTable rely on this override to produce the typed
                ' class instead of a plain DataTable.
                Return New pBoEqtEvtDeclareTrnLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Clone and deserialization both call InitVars to rebind column fields; because this
            ''' table keeps no column fields, there is nothing to assign.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' InitClass is where a table's columns are created; with an empty body this table ends
            ''' up with no columns, which is why the parameterless Add passes an empty value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoEqtEvtDeclareTrnLookUpRow() As pBoEqtEvtDeclareTrnLookUpRow
                ' The new row is detached until it is passed to AddpBoEqtEvtDeclareTrnLookUpRow;
                ' edits made before that raise no table row events.
                Return CType(Me.NewRow,pBoEqtEvtDeclareTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row the table builds, whether from NewRow, from loading or from merging,
                ' passes through here, so all rows are of the typed class and the casts in the
                ' OnRow handlers cannot fail for them.
                Return New pBoEqtEvtDeclareTrnLookUpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base DataTable uses this type when it creates arrays of rows, so those
                ' arrays hold the typed row class.
                Return GetType(pBoEqtEvtDeclareTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                ' RaiseEvent itself does nothing when there are no handlers; the test on the
                ' backing field only avoids building the typed event arguments when nobody
                ' listens.
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowChangedEvent) Is Nothing) Then
                    ' The typed arguments carry the same row and DataRowAction as the base
                    ' arguments, with the row cast to the typed class.
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowChanged(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base RowChanging handlers run before the typed event, and an exception
                ' thrown by any handler cancels the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowChangingEvent) Is Nothing) Then
                    ' The Action passed on tells subscribers whether the pending change is an add,
                    ' change, commit or rollback.
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowChanging(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is marked deleted; the row stays in the collection with the
                ' Deleted state until changes are accepted or the row is removed.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowDeleted(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the deletion happens, so subscribers can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoEqtEvtDeclareTrnLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoEqtEvtDeclareTrnLookUpRowDeleting(Me, New pBoEqtEvtDeclareTrnLookUpRowChangeEvent(CType(e.Row,pBoEqtEvtDeclareTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoEqtEvtDeclareTrnLookUpRow(ByVal row As pBoEqtEvtDeclareTrnLookUpRow)
                ' Rows.Remove takes the row out of the collection at once, leaving no Deleted row
                ' behind, so a data adapter update has no pending delete to send to the database,
                ' unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table as an XML element that holds
                ' inline schema content followed by a diffgram, which is the shape in which a
                ' DataTable serializes itself.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A whole DsProEqtBo instance is created on each call only so its Namespace and
                ' its serializable schema can be read.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' holding the inline schema that precedes the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes this wildcard
                ' optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching schema is known
                ' and accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits the diffgram element holding the row data; MinOccurs
                ' 1 makes it required, and MaxOccurs is left at its default of one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the element to the DataSet's namespace, so a
                ' reader can tell which DataSet schema the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName attribute records which typed table class the element
                ' maps to.
                attribute2.FixedValue = "pBoEqtEvtDeclareTrnLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is registered in the caller's set so the type returned above
                ' can be resolved against it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the same target namespace, each is compared
                ' with this one before adding, so an identical schema is never added a second
                ' time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 only once, and each candidate is
                        ' rewritten into s2 for the byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' left from a longer earlier candidate cannot leak into the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length test comes first as a cheap filter; for example, with s1 at
                            ' 4,000 bytes, a 4,012-byte candidate is skipped without reading a
                            ' single byte.
                            If (s1.Length = s2.Length) Then
                                ' Both positions go back to the start because writing the schemas
                                ' left them at the end of each stream.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each ReadByte advances both streams by one byte, and the loop
                                ' ends at the end of s1 or at the first unequal pair; for example,
                                ' with equal 10-byte streams differing at byte 3, reading stops
                                ' with Position 4, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate matched, so the type
                                ' is returned and the set is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    ' Returning from inside the Try still runs the Finally block,
                                    ' so both memory streams are closed on this path too.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the comparison returns, finishes the loop
                        ' or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no schema for the target namespace exists yet or when
                ' none matched byte for byte, and the DataSet schema is then added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)
            
            ''' <summary>
            ''' Each private field caches one DataColumn of this table, so the matching property
            ''' returns it without a lookup by name; a field stays Nothing until it is assigned, and
            ''' the property then returns Nothing.
            ''' </summary>
            Private columnMsterID As DataColumn
            
            Private columnFund As DataColumn
            
            Private columnStock As DataColumn
            
            Private columnFreezeUnit As DataColumn
            
            Private columnFreezeDate As DataColumn
            
            Private columnKeyinDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' columnqMasterID is a separate column from columnMsterID, and each has its own
            ''' property, so the two must not be confused when reading or setting values.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            ''' <summary>
            ''' Several columns come in pairs with SC and FC suffixes, such as CostSC and CostFC,
            ''' and each member of a pair is a column of its own with its own property.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            ''' <summary>
            ''' The DR and CR columns come in pairs for gains, accrued interest, amortisation and
            ''' diminution, again each with a field of its own.
            ''' </summary>
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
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
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            ''' <summary>
            ''' Expr4 and Expr5 are used as they stand, as column fields with no property among
            ''' those shown here.
            ''' </summary>
            Private columnExpr4 As DataColumn
            
            Private columnExpr5 As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnFreeze As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor is the path used when a new, empty table of this
                ' type is created directly.
                MyBase.New
                ' TableName is set before InitClass runs, so the columns are built on a table that
                ' already has its final name.
                Me.TableName = "pvaaEqtBonusFreezeUnitTrnView"
                ' Between BeginInit and EndInit the DataTable defers work such as evaluating
                ' expression columns and checking constraints, so InitClass can add columns and
                ' settings in any order.
                Me.BeginInit
                Me.InitClass
                ' EndInit applies whatever was deferred, so the table is usable only after this
                ' returns.
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor copies only table-level settings from an existing table and
                ' takes none of its columns or rows.
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because table.DataSet is read here
                ' and a table without one would cause a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive is copied only when the source overrides its DataSet's value;
                    ' otherwise this table keeps the value it takes from its own DataSet.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with CaseSensitive and Locale, the namespace is copied only when the source
                ' table set its own rather than inheriting the DataSet's.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet's values are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns and rows from the serialized data, so
                ' InitClass is not called on this path.
                MyBase.New(info, context)
                ' InitVars must run here so that the column fields refer to the columns restored
                ' by deserialization.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsterIDColumn() As DataColumn
                Get
                    ' Each Column property returns the cached DataColumn, which lets callers read
                    ' a column's name, type or ordinal, or pass it to a row indexer, without a
                    ' lookup by string.
                    Return Me.columnMsterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundColumn() As DataColumn
                Get
                    Return Me.columnFund
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockColumn() As DataColumn
                Get
                    Return Me.columnStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeUnitColumn() As DataColumn
                Get
                    Return Me.columnFreezeUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeDateColumn() As DataColumn
                Get
                    Return Me.columnFreezeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyinDateColumn() As DataColumn
                Get
                    Return Me.columnKeyinDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' This property returns the qMasterID column, not the MsterID one above.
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
                    ' UnitFaceValueColumn returns the cached field directly, so replacing the
                    ' column in the collection after construction would leave this property
                    ' pointing at the old column.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' As with the first table's events, VB creates a backing field for each of these four
            ''' events, and an OnRow handler can test it for Nothing before raising the event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanging As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' Subscribers to this event receive the table as sender and typed event arguments
            ''' through the pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowChanged As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleting As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
            ''' <summary>
            ''' This event shares that same delegate type, so one handler method can be attached to
            ''' all four of these events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaEqtBonusFreezeUnitTrnViewRowDeleted As pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
