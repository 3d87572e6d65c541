' Holds two typed DataTable classes nested inside a DataSet subclass. The first lets callers add
' and remove typed rows, re-raises the base table's row events as typed events, and builds an XML
' schema type that adds the dataset's schema to a schema set only when no matching copy is already
' there. The second keeps one DataColumn reference per column behind read-only properties, copies
' table-level settings from an existing table, and gives indexed access to typed rows. A row is
' made through NewRow, which calls NewRowFromBuilder, and joins Rows only when it is added, which
' raises the changing and changed events.
Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spSELDALIXNonWrapNPRSCashTransferDataTable
            Inherits TypedTableBase(Of spSELDALIXNonWrapNPRSCashTransferRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, with the row cast to
            ''' the typed row class and the base event's Action.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSELDALIXNonWrapNPRSCashTransferRowDeleting As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has been marked deleted, so handlers see the
            ''' row in its deleted state.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSELDALIXNonWrapNPRSCashTransferRowDeleted As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspSELDALIXNonWrapNPRSCashTransferRow(ByVal row As spSELDALIXNonWrapNPRSCashTransferRow)
                ' Rows.Add throws if the row already belongs to a table, so pass a new detached
                ' row, for example one from NewspSELDALIXNonWrapNPRSCashTransferRow.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, adds it and returns it in one call, so the caller gets a row that is
            ''' already attached to Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspSELDALIXNonWrapNPRSCashTransferRow() As spSELDALIXNonWrapNPRSCashTransferRow
                ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row always
                ' succeeds here.
                Dim rowspSELDALIXNonWrapNPRSCashTransferRow As spSELDALIXNonWrapNPRSCashTransferRow = CType(Me.NewRow,spSELDALIXNonWrapNPRSCashTransferRow)
                ' An empty value array sets no columns, so every column keeps the value the row
                ' already has, such as a column default or DBNull.
                Dim columnValuesArray() As Object = New Object() {}
                rowspSELDALIXNonWrapNPRSCashTransferRow.ItemArray = columnValuesArray
                ' Adding the row raises OnRowChanging and OnRowChanged with the Add action, so
                ' typed handlers see this row before it is returned.
                Me.Rows.Add(rowspSELDALIXNonWrapNPRSCashTransferRow)
                Return rowspSELDALIXNonWrapNPRSCashTransferRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure but not its rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone makes the copy through CreateInstance, so the object is of this
                ' class and the CType cannot fail.
                Dim cln As spSELDALIXNonWrapNPRSCashTransferDataTable = CType(MyBase.Clone,spSELDALIXNonWrapNPRSCashTransferDataTable)
                ' InitVars runs on the copy, not on this table, so the copy works through its own
                ' members.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same type, as Clone
            ''' does; returning the base type here would make the cast in Clone throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spSELDALIXNonWrapNPRSCashTransferDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspSELDALIXNonWrapNPRSCashTransferRow() As spSELDALIXNonWrapNPRSCashTransferRow
                ' The returned row is detached; it is not part of Rows until it is passed to
                ' AddspSELDALIXNonWrapNPRSCashTransferRow.
                Return CType(Me.NewRow,spSELDALIXNonWrapNPRSCashTransferRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row made by this table is a spSELDALIXNonWrapNPRSCashTransferRow, which the
                ' casts in the row event overrides depend on.
                Return New spSELDALIXNonWrapNPRSCashTransferRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table's rows use.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spSELDALIXNonWrapNPRSCashTransferRow)
            End Function
            
            ''' <summary>
            ''' Passes the base change notification on as the typed changed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' event is raised.
                MyBase.OnRowChanged(e)
                ' The event is raised only when at least one handler is attached, which saves
                ' building an event-args object that no one would read.
                If (Not (Me.spSELDALIXNonWrapNPRSCashTransferRowChangedEvent) Is Nothing) Then
                    RaiseEvent spSELDALIXNonWrapNPRSCashTransferRowChanged(Me, New spSELDALIXNonWrapNPRSCashTransferRowChangeEvent(CType(e.Row,spSELDALIXNonWrapNPRSCashTransferRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; an exception thrown by a handler propagates out
            ''' of the call that changed the row, so the change is not applied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spSELDALIXNonWrapNPRSCashTransferRowChangingEvent) Is Nothing) Then
                    RaiseEvent spSELDALIXNonWrapNPRSCashTransferRowChanging(Me, New spSELDALIXNonWrapNPRSCashTransferRowChangeEvent(CType(e.Row,spSELDALIXNonWrapNPRSCashTransferRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Passes the base deleted notification on as the typed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spSELDALIXNonWrapNPRSCashTransferRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spSELDALIXNonWrapNPRSCashTransferRowDeleted(Me, New spSELDALIXNonWrapNPRSCashTransferRowChangeEvent(CType(e.Row,spSELDALIXNonWrapNPRSCashTransferRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Passes the base deleting notification on as the typed event, after the base handlers
            ''' have run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spSELDALIXNonWrapNPRSCashTransferRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spSELDALIXNonWrapNPRSCashTransferRowDeleting(Me, New spSELDALIXNonWrapNPRSCashTransferRowChangeEvent(CType(e.Row,spSELDALIXNonWrapNPRSCashTransferRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, as
            ''' DataRow.Delete does, so the removal leaves no change that a data adapter could later
            ''' send to a database.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespSELDALIXNonWrapNPRSCashTransferRow(ByVal row As spSELDALIXNonWrapNPRSCashTransferRow)
                ' Throws if the row does not belong to this table's Rows.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own: a
            ''' sequence of optional XML Schema elements followed by a diffgram element, plus fixed
            ''' attributes that name the dataset namespace and the table type. As a side effect it
            ''' makes sure the dataset's own schema is in the schema set xs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is made only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue marks the element as unbounded, so any number of schema
                ' elements, including none, may appear first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of one means exactly one diffgram element must follow the schema
                ' elements, since MaxOccurs keeps its default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a document must carry exactly the dataset's namespace in
                ' this attribute to be valid against the type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spSELDALIXNonWrapNPRSCashTransferDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only if no schema with equal bytes is found
                ' under the same target namespace, so calling this for several tables of one
                ' dataset does not add it more than once.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are made before the Try, so the Finally can close them on every
                    ' exit path, including the early Return inside the loop.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas already registered under the dataset's target namespace are
                        ' candidates for the comparison.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' The second stream is reused for each candidate; clearing it first
                            ' stops bytes from an earlier, longer schema from staying in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length are skipped without reading any bytes;
                            ' for example a 1200-byte candidate against a 1180-byte dataset schema
                            ' is never read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and goes on while the
                                ' two bytes are equal and s1 has bytes left; the loop needs no
                                ' body.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end the candidate is taken as the
                                ' same schema, and the type is returned without adding anything to
                                ' xs.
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
                ' Reached when the target namespace is absent or no candidate matched; the dataset
                ' schema is then added once and the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
            
            ''' <summary>
            ''' Each private column field backs one read-only property below, so callers get the
            ''' DataColumn object directly instead of looking it up in Columns by name.
            ''' </summary>
            Private columnEOMDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnDollarDay As DataColumn
            
            ''' <summary>
            ''' The management, trustee and performance fee groups each keep a rate, a tax rate, an
            ''' amount and a tax column, and the three groups follow the same order.
            ''' </summary>
            Private columnMngFeeRate As DataColumn
            
            Private columnMngFeeTaxRate As DataColumn
            
            Private columnMngFee As DataColumn
            
            Private columnMngFeeTax As DataColumn
            
            Private columnTrusteeFeeRate As DataColumn
            
            Private columnTrusteeFeeTaxRate As DataColumn
            
            Private columnTrusteeFee As DataColumn
            
            Private columnTrusteeFeeTax As DataColumn
            
            Private columnPerfFeeRate As DataColumn
            
            Private columnPerfFeeTaxRate As DataColumn
            
            Private columnPerfFee As DataColumn
            
            Private columnPerfFeeTax As DataColumn
            
            ''' <summary>
            ''' These performance fee fields add total profit, HWM, capital movement and last post
            ''' date columns that the other two fee groups do not have.
            ''' </summary>
            Private columnPerfFeeTotalProfit As DataColumn
            
            Private columnPerfFeeHWM As DataColumn
            
            Private columnPerfFeeCapMov As DataColumn
            
            Private columnPerfFeeLstPostDate As DataColumn
            
            Private columnPerfFeeHWMDate As DataColumn
            
            ''' <summary>
            ''' The three pay-date columns come in the same order as the fee groups above:
            ''' management, trustee, then performance.
            ''' </summary>
            Private columnMngFeePayDate As DataColumn
            
            Private columnTrusteeFeePayDate As DataColumn
            
            Private columnPerfFeePayDate As DataColumn
            
            Private columnCalcDate As DataColumn
            
            ''' <summary>
            ''' The WDL fields and the key-in fields that follow each back one column property, in
            ''' the same way as the fee columns.
            ''' </summary>
            Private columnWDLDate As DataColumn
            
            Private columnWDLType As DataColumn
            
            Private columnPartialWDLAmt As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its name set before the column setup runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass so that the setup runs on a table that already
                ' has its final name.
                Me.TableName = "LorvoVexFeeAccrualEOMHst"
                ' BeginInit and EndInit wrap InitClass, so the setup in InitClass is treated as
                ' one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table; it copies no columns or rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The source table must belong to a DataSet, since each check below reads
                ' table.DataSet and a table with none makes that access throw.
                Me.TableName = table.TableName
                ' A setting is copied only where the source table overrides its dataset's value;
                ' otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their text form, so two CultureInfo objects for the same
                ' culture name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars is called after the base constructor has restored the table from info,
                ' so it runs on the restored table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field as it stands, with no lookup and no
            ''' null check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarDayColumn() As DataColumn
                Get
                    Return Me.columnDollarDay
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeRateColumn() As DataColumn
                Get
                    Return Me.columnMngFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeTaxRateColumn() As DataColumn
                Get
                    Return Me.columnMngFeeTaxRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeTaxColumn() As DataColumn
                Get
                    Return Me.columnMngFeeTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeTaxRateColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFeeTaxRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeTaxColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFeeTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeRateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTaxRateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeTaxRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeColumn() As DataColumn
                Get
                    Return Me.columnPerfFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTaxColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTotalProfitColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeTotalProfit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeHWMColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeHWM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeCapMovColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeCapMov
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeLstPostDateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeLstPostDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeHWMDateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeeHWMDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnMngFeePayDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFeePayDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnPerfFeePayDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcDateColumn() As DataColumn
                Get
                    Return Me.columnCalcDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WDLDateColumn() As DataColumn
                Get
                    Return Me.columnWDLDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WDLTypeColumn() As DataColumn
                Get
                    Return Me.columnWDLType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PartialWDLAmtColumn() As DataColumn
                Get
                    Return Me.columnPartialWDLAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this property out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can be larger than the number of rows a view shows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so a table t can be indexed as t(0) to get the first typed row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualEOMHstRow
                Get
                    ' Valid indexes run from 0 to Count minus 1; any other index throws from Rows,
                    ' and CType throws if the stored row is not a LorvoVexFeeAccrualEOMHstRow.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualEOMHstRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
