' Defines the columns, row factory, change events and XML schema hook for two tables nested in the
' DsProGenBo dataset: the end of the unrealised GL table and the whole end-of-year rollover table.
' Each table's InitClass creates its DataColumn objects and stores them in private fields.
' InitVars re-binds those fields by column name after deserialization or cloning. Typed rows come
' from the base NewRow through NewRowFromBuilder. Each On* override calls the base handler first,
' then raises the matching typed event with the row cast to the table's row class.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            
            ''' <summary>
            ''' Builds the single ShortGL column for the unrealised GL table and sets its limits;
            ''' runs once while the table is being initialised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Stored as a child XML element, so ShortGL is written as <ShortGL> rather than as
                ' an attribute when the table is serialized.
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                ' A null or DBNull ShortGL is rejected, and a row left without a value fails when
                ' it is added to the table, since the column has no default.
                Me.columnShortGL.AllowDBNull = false
                ' Strings longer than 6 characters are rejected when assigned, so callers must
                ' trim or validate GL codes before setting them.
                Me.columnShortGL.MaxLength = 6
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
                ' NewRow creates the row through NewRowFromBuilder below, so the cast always
                ' succeeds; the row is detached until it is added to Rows.
                Return CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base NewRow and by loading code to create each row, which is what
                ' makes every row in this table the typed row class.
                Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds; the base uses it when it builds
                ' typed row arrays.
                Return GetType(pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the DataTable's own RowChanged listeners see the
                ' change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached, which
                ' avoids building an event-args object for nobody.
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangedEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but fires before the change is committed, so a
                ' handler that throws here can stop the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the row is marked deleted; the row passed on is still the typed row,
                ' but its current values are no longer readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion, while the row's values can still be read by handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removepv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no delete is left pending for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProvider attribute: returns a complex type
            ''' describing this table and makes sure the whole dataset schema is in the caller's
            ''' schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' which is where an inline schema for the table's data can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero to unbounded occurrences.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram content holding the row data, and it is
                ' required at least once.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the dataset namespace and this table's type name, so
                ' a reader of the schema can match the XML back to this table class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of a fresh DsProGenBo is used for the dataset schema, so it reflects
                ' the dataset's design rather than any instance's data.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas in the same target namespace, the dataset
                ' schema is added only when none of them is byte-for-byte identical.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, including on the early Return
                    ' from inside the loop.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        ' Each existing schema in the namespace is written to s2 and compared with
                        ' the dataset schema already written to s1.
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each write so bytes from an earlier schema
                            ' cannot pad the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a schema out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                ' Reads both streams in step until they differ or s1 ends; for two
                                ' identical 100-byte schemas the loop stops with s1.Position at
                                ' 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and the existing schema is reused instead of being
                                ' added again.
                                If (s1.Position = s1.Length) Then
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
                ' Reached when the namespace is absent or no existing schema matched, so the
                ' dataset schema is added to the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
            
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
            Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass for a new table, or by InitVars after
            ''' deserialization or cloning; the typed column properties and rows read these fields.
            ''' </summary>
            Private columnTBDate As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnTBType As DataColumn
            
            Private columnqRptGrpID As DataColumn
            
            Private columnDebitAmount As DataColumn
            
            Private columnCreditAmount As DataColumn
            
            ''' <summary>
            ''' Creates an empty rollover table named to match its table in the dataset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_LorvoVexDailyTBMstEndOfYearRollover"
                ' BeginInit and EndInit bracket the column setup so the table treats InitClass as
                ' a single initialisation step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without copying columns or rows; the
            ''' source table must belong to a DataSet, since its DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value, so otherwise this table keeps following its own dataset's
                ' value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns from the stream, and
            ''' InitVars then points the column fields at them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this, every column property would return Nothing after deserialization,
                ' because InitClass is not run on this path.
                Me.InitVars
            End Sub
            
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
            Public ReadOnly Property TBTypeColumn() As DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmountColumn() As DataColumn
                Get
                    Return Me.columnDebitAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmountColumn() As DataColumn
                Get
                    Return Me.columnCreditAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; it counts rows that are marked Deleted too,
            ''' since it reads Rows.Count directly.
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
            ''' Index 0 is the first row in Rows order; an index outside 0 to Count-1 throws from
            ''' the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Get
                    Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events, but hand handlers the typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built, typically one from
            ''' Newpv_LorvoVexDailyTBMstEndOfYearRolloverRow; adding a row that belongs to another
            ''' table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can keep a
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBType As String, ByVal qRptGrpID As String, ByVal DebitAmount As Decimal, ByVal CreditAmount As Decimal) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Dim rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                ' Array order must match the column order in InitClass: TBDate first, then GLCode,
                ' qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, with CreditAmount
                ' last.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, CreditAmount}
                rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow)
                Return rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure but not data into a new instance of this class,
            ''' which is why the result can be cast to this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
                ' Re-binds the clone's column fields to the clone's own columns, so its typed
                ' properties do not point at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy to create an instance of the typed class rather
                ' than a plain DataTable.
                Return New pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name; a name that is not present leaves its field Nothing
            ''' instead of throwing, so column names here must match InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnTBType = MyBase.Columns("TBType")
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnDebitAmount = MyBase.Columns("DebitAmount")
                Me.columnCreditAmount = MyBase.Columns("CreditAmount")
            End Sub
            
            ''' <summary>
            ''' Creates the eight rollover columns in a fixed order, adds them, and then sets their
            ''' read-only and length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnTBType = New DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnDebitAmount = New DataColumn("DebitAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmount)
                Me.columnCreditAmount = New DataColumn("CreditAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmount)
                ' Every column in this table is marked ReadOnly, so a value cannot be changed once
                ' its row is in the table; values have to be supplied when the row is created or
                ' loaded.
                Me.columnTBDate.ReadOnly = true
                Me.columnGLCode.ReadOnly = true
                ' String columns carry MaxLength limits (GLCode 30, qFundCode 15, qCurrencyCode 3,
                ' TBType 3, qRptGrpID 10), and longer values are rejected on assignment.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnTBType.ReadOnly = true
                Me.columnTBType.MaxLength = 3
                Me.columnqRptGrpID.ReadOnly = true
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnDebitAmount.ReadOnly = true
                Me.columnCreditAmount.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it joins the table only when
            ''' passed to Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newpv_LorvoVexDailyTBMstEndOfYearRolloverRow() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
                Return CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
