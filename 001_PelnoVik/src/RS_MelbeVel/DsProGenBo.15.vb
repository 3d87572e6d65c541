' Defines two strongly typed tables nested in the DsProGenBo data set: one whose rows carry six
' read-only decimal totals, and one keyed by TBDate and GLCode whose rows carry trial-balance
' amounts and codes. Each table builds its columns when it is created, makes typed rows through
' NewRowFromBuilder, and re-raises the base DataTable row events as typed events after the base
' handling has run. The first table also provides the XML schema hook that the XmlSchemaProvider
' attribute names. That hook adds the data set schema to a schema set only when no byte-identical
' copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectSumGainsDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Creates the six total columns in a fixed order, and that order sets their ordinals.
            ''' MappingType.Element makes each value serialize as a child element in XML. All six
            ''' are then marked read-only, which blocks edits to these columns on rows already in
            ''' the table, so the totals are meant to arrive through loading rather than through row
            ''' setters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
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
                Me.columnTotTranProceed.ReadOnly = true
                Me.columnTotTranIncome.ReadOnly = true
                Me.columnTotTranGains.ReadOnly = true
                Me.columnTotExpenses.ReadOnly = true
                Me.columnTotTranFxGnL.ReadOnly = true
                Me.columnTotTranAmortAccre.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not in Rows until it is
            ''' passed to Rows.Add. The cast holds because NewRow builds its row through
            ''' NewRowFromBuilder below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnSelectSumGainsRow() As pLorvoVexPositionTrnSelectSumGainsRow
                Return CType(Me.NewRow,pLorvoVexPositionTrnSelectSumGainsRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a new row. Returning the typed row here is
            ''' what makes every row in this table castable to
            ''' pLorvoVexPositionTrnSelectSumGainsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionTrnSelectSumGainsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so anything the base creates for rows
            ''' of this table uses the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionTrnSelectSumGainsRow)
            End Function
            
            ''' <summary>
            ''' Lets the base table run its own RowChanged handling first. The typed event is raised
            ''' only when a handler is attached, and it wraps the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnSelectSumGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowChanged(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. An exception thrown from a handler propagates
            ''' out of the change, so handlers here can block an edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnSelectSumGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowChanging(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. At that point the row is in the Deleted state, and
            ''' reading its current values from a handler will fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnSelectSumGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowDeleted(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnSelectSumGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnSelectSumGainsRowDeleting(Me, New pLorvoVexPositionTrnSelectSumGainsRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectSumGainsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, with no Deleted state. So unlike
            ''' row.Delete, the removal cannot be rolled back with RejectChanges and is not seen by
            ''' a later update as a delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnSelectSumGainsRow(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table when it is serialized on its own. The type
            ''' holds an open sequence: any number of XSD elements followed by at least one diffgram
            ''' element. Two fixed attributes record the data set namespace and this table's type
            ''' name. It also registers the whole data set schema in xs, unless an identical one is
            ''' already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue is how the schema object
                ' model expresses an optional, unbounded element.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The diffgram element is required (MinOccurs 1) and carries the row data together
                ' with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnSelectSumGainsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh DsProGenBo is built only to read its namespace and serializable schema.
                ' Its TargetNamespace decides which schemas in xs are compared.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas for the same namespace, each one is written out and
                ' compared byte for byte with the data set schema. This keeps the same schema from
                ' being added twice when several tables of this data set are serialized.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write. Otherwise bytes from an earlier schema would remain and skew
                            ' the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal. Both streams are rewound because
                            ' writing left them at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema is treated as
                                ' already present and the type is returned without adding to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both memory streams on every exit, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or no candidate matched, so the
                ' data set schema is added once here.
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
            ''' Sets the table name before the columns are built; the name is what the data set and
            ''' XML use to identify the table. BeginInit and EndInit wrap InitClass so column setup
            ''' is finished as a single initialization.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base deserialization constructor rebuilds the table from info, and InitVars is
            ''' called only after that has finished.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object itself rather than a row value, for use in expressions,
            ''' sorting, binding or reading column metadata. The other column properties below work
            ''' the same way.
            ''' </summary>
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
            ''' Rows.Count also counts rows in the Deleted state until AcceptChanges runs, so it can
            ''' be larger than the number of live rows. Browsable(false) hides it from property
            ''' grids.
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
            ''' Indexes Rows directly, so the positions and deleted rows are the same as in Rows. An
            ''' index outside 0 to Count-1 throws from the collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events mirror the base row events with the typed row. They are raised
            ''' from the matching OnRow overrides and only when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanging As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChanged As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleting As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowDeleted As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made by this table's NewRow. A row that belongs to another
            ''' table, or is already added, is rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a row in one call. The arguments are placed into ItemArray by
            ''' position, so their order must match the column ordinals. For example, TBDate fills
            ''' column 0, GLCode column 1, and so on through TotAmt in column 10. Rows.Add then
            ''' applies the table's constraints and raises the change events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal qAssetAccType As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal BCC As String, ByVal Description As String, ByVal TotAmt As Decimal) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Dim rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, qAssetAccType, DebitAmt, CreditAmt, BCC, Description, TotAmt}
                rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
                Return rowpLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by a composite key, with TBDate first and GLCode second. Rows.Find
            ''' matches the values against the table's primary key columns in key order, so the key
            ''' must be exactly these two columns in that order. It returns Nothing when there is no
            ''' match and throws when the table has no primary key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds its copy through CreateInstance, so the result can be cast to
            ''' this type. The copy has the schema but no rows, and InitVars is run on it before it
            ''' is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base table whenever it must create a new instance of the same type, as
            ''' Clone and Copy do, so those copies keep the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
