' Defines two typed in-memory tables nested in the DsProGenBo DataSet: a price-change check table
' and a rebate amount list. Each table's InitClass builds its columns in a fixed order, with
' types, length limits, read-only flags and constraints. NewRowFromBuilder and GetRowType make the
' base DataTable hand out typed rows, and the OnRow overrides pass base row notifications on to
' typed events. GetTypedTableSchema supplies the XML schema type used for serialization, and adds
' the DataSet's schema to the caller's schema set unless its byte comparison finds a matching copy
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pPriceChangeCheckDataTable
            Inherits TypedTableBase(Of pPriceChangeCheckRow)
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, so handlers receive a
            ''' pPriceChangeCheckRow instead of a plain DataRow; the OnRow overrides below are what
            ''' raise them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowChanging As pPriceChangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowChanged As pPriceChangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowDeleting As pPriceChangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pPriceChangeCheckRowDeleted As pPriceChangeCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Builds all eighteen columns, in order: four strings, ten decimals, three doubles and
            ''' one integer. This order is the order of ItemArray, so any code that fills rows by
            ''' position depends on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element rather
                ' than an attribute.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnABFCorpEvent = New DataColumn("ABFCorpEvent", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnABFCorpEvent)
                Me.columnMV_1 = New DataColumn("MV_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMV_1)
                Me.columnPriceFC_1 = New DataColumn("PriceFC_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceFC_1)
                Me.columnPriceSC_1 = New DataColumn("PriceSC_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceSC_1)
                Me.columnUFV_1 = New DataColumn("UFV_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUFV_1)
                Me.columnValGain_1 = New DataColumn("ValGain_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGain_1)
                Me.columnMV_2 = New DataColumn("MV_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMV_2)
                Me.columnPriceFC_2 = New DataColumn("PriceFC_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceFC_2)
                Me.columnPriceSC_2 = New DataColumn("PriceSC_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceSC_2)
                Me.columnUFV_2 = New DataColumn("UFV_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUFV_2)
                Me.columnValGain_2 = New DataColumn("ValGain_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGain_2)
                ' The three change columns are Double while the market and price columns above
                ' them are Decimal, so code comparing them must convert one side.
                Me.columnABFChange = New DataColumn("ABFChange", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnABFChange)
                Me.columnPriceChangeFC = New DataColumn("PriceChangeFC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChangeFC)
                Me.columnPriceChangeSC = New DataColumn("PriceChangeSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChangeSC)
                Me.columnAlert = New DataColumn("Alert", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlert)
                ' MaxLength makes the table reject longer strings with an ArgumentException: 50
                ' for qStockCode, 3 for qAssetClass, 500 for Description, 5 for ABFCorpEvent.
                Me.columnqStockCode.MaxLength = 50
                ' Every column except qStockCode, Description and ABFCorpEvent is read-only, so
                ' once a row is in the table only those three can be assigned; the rest are set
                ' while the row is still detached or as data is loaded.
                Me.columnqAssetClass.ReadOnly = true
                Me.columnqAssetClass.MaxLength = 3
                Me.columnDescription.MaxLength = 500
                Me.columnABFCorpEvent.MaxLength = 5
                Me.columnMV_1.ReadOnly = true
                Me.columnPriceFC_1.ReadOnly = true
                Me.columnPriceSC_1.ReadOnly = true
                Me.columnUFV_1.ReadOnly = true
                Me.columnValGain_1.ReadOnly = true
                Me.columnMV_2.ReadOnly = true
                Me.columnPriceFC_2.ReadOnly = true
                Me.columnPriceSC_2.ReadOnly = true
                Me.columnUFV_2.ReadOnly = true
                Me.columnValGain_2.ReadOnly = true
                Me.columnABFChange.ReadOnly = true
                Me.columnPriceChangeFC.ReadOnly = true
                Me.columnPriceChangeSC.ReadOnly = true
                Me.columnAlert.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Typed wrapper over NewRow; the cast succeeds because NewRowFromBuilder creates
            ''' pPriceChangeCheckRow instances. The row is detached until it is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpPriceChangeCheckRow() As pPriceChangeCheckRow
                Return CType(Me.NewRow,pPriceChangeCheckRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it builds a row, which is what makes every row in this
            ''' table a pPriceChangeCheckRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pPriceChangeCheckRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect, matching what NewRowFromBuilder
            ''' creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pPriceChangeCheckRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached; in
                ' that case no typed event-args object is created.
                If (Not (Me.pPriceChangeCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent pPriceChangeCheckRowChanged(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, so a handler that throws here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pPriceChangeCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent pPriceChangeCheckRowChanging(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is deleted, so handlers can read its current values
            ''' only through the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pPriceChangeCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pPriceChangeCheckRowDeleted(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, so the row's values can still be read in a
            ''' handler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pPriceChangeCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pPriceChangeCheckRowDeleting(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and detaches the row immediately instead of only marking it
            ''' Deleted, so no delete is left pending for a later database update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepPriceChangeCheckRow(ByVal row As pPriceChangeCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through XmlSchemaProviderAttribute when the table is XML-serialized on its
            ''' own. It returns a complex type that accepts any XML Schema content followed by a
            ''' diffgram, and makes sure the DataSet's schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First particle: any content from the XML Schema namespace, optional and
                ' repeatable; MaxOccurs of Decimal.MaxValue stands for unbounded.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the diffgram namespace, which carries
                ' the row data together with its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table class name, so a
                ' reader can tell which typed table the XML belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pPriceChangeCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Schema of the whole DataSet; the table type above refers to it by its target
                ' namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under the same target namespace, each one is
                ' serialized and compared byte by byte against this one, so an equal copy is not
                ' added a second time.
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
                            ' write; s1 is written only once.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized lengths cannot match, so the byte
                            ' loop runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams together while the bytes agree. Example: with
                                ' two 1200-byte streams that first differ at index 299, the loop
                                ' stops with s1.Position at 300, short of 1200, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the loop found no difference, so
                                ' the schema set already has this schema and the type is returned
                                ' without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well as at normal exit, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent from xs, so the
                ' DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetRebateAmtListDataTable
            Inherits TypedTableBase(Of sp_GetRebateAmtListRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass when a table is built from scratch, and by
            ''' InitVars after cloning or deserialization.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnRebateFeeRate As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRebateAmt As DataColumn
            
            ''' <summary>
            ''' Default constructor: BeginInit and EndInit bracket InitClass, so the columns and
            ''' constraints are applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetRebateAmtList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. It must belong to a DataSet,
            ''' because table.DataSet is dereferenced. No columns are created here, so the column
            ''' fields stay Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its DataSet, so values the source only inherits stay inherited. Locales are
                ' compared by their ToString names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without condition.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns from info, and InitVars
            ''' then binds the typed fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the stored fields; each is Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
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
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    Return Me.columnRebateFeeRate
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
            Public ReadOnly Property RebateAmtColumn() As DataColumn
                Get
                    Return Me.columnRebateAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers; it is the live row count, which includes rows marked Deleted
            ''' but not yet removed.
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
            ''' Typed indexer over Rows; an index outside 0 to Count minus 1 throws instead of
            ''' returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetRebateAmtListRow
                Get
                    Return CType(Me.Rows(index),sp_GetRebateAmtListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events that the OnRowChanging and OnRowChanged overrides raise.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetRebateAmtListRowChanging As sp_GetRebateAmtListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetRebateAmtListRowChanged As sp_GetRebateAmtListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetRebateAmtListRowDeleted As sp_GetRebateAmtListRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, such as one from Newsp_GetRebateAmtListRow; the
            ''' constraints are checked at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetRebateAmtListRow(ByVal row As sp_GetRebateAmtListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The Decimal parameters cannot be null, so
            ''' RebateFeeRate always gets a value through this overload even though its column
            ''' allows DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetRebateAmtListRow(ByVal qStockCode As String, ByVal qFundCode As String, ByVal RebateFeeRate As Decimal, ByVal MarketValueFC As Decimal, ByVal RebateAmt As Decimal) As sp_GetRebateAmtListRow
                Dim rowsp_GetRebateAmtListRow As sp_GetRebateAmtListRow = CType(Me.NewRow,sp_GetRebateAmtListRow)
                ' Values go by position, so their order must match the column order in InitClass:
                ' stock code, fund code, fee rate, market value, rebate amount.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, RebateFeeRate, MarketValueFC, RebateAmt}
                rowsp_GetRebateAmtListRow.ItemArray = columnValuesArray
                ' This is where a duplicate qStockCode, a null qFundCode or a string over its
                ' MaxLength throws. RebateAmt could be set above only because the row was still
                ' detached.
                Me.Rows.Add(rowsp_GetRebateAmtListRow)
                Return rowsp_GetRebateAmtListRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance. InitVars then rebinds the
            ''' clone's fields to its own columns by name, so the clone's typed properties do not
            ''' point at this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetRebateAmtListDataTable = CType(MyBase.Clone,sp_GetRebateAmtListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a new instance, as in Clone, so the result is
            ''' this typed class rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetRebateAmtListDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name, so renaming a column in InitClass requires the same change
            ''' here, or the field becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRebateAmt = MyBase.Columns("RebateAmt")
            End Sub
            
            ''' <summary>
            ''' Builds the five columns in ItemArray order and then applies their constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnRebateFeeRate = New DataColumn("RebateFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateFeeRate)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRebateAmt = New DataColumn("RebateAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateAmt)
                ' Adds a unique constraint named Constraint1 on qStockCode, not as a primary key;
                ' with the Unique flag below, adding a second row with the same stock code fails.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, false))
                Me.columnqStockCode.Unique = true
                Me.columnqStockCode.MaxLength = 50
                ' qFundCode and MarketValueFC must be non-null when a row is added; the other
                ' columns accept DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnMarketValueFC.AllowDBNull = false
                ' RebateAmt can be set only while a row is detached or as data is loaded, and
                ' cannot be changed afterward.
                Me.columnRebateAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with column defaults; it counts toward the table only
            ''' after Addsp_GetRebateAmtListRow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetRebateAmtListRow() As sp_GetRebateAmtListRow
                Return CType(Me.NewRow,sp_GetRebateAmtListRow)
            End Function
            
            ''' <summary>
            ''' Makes the base table build sp_GetRebateAmtListRow objects, which the casts in Item
            ''' and NewRow depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetRebateAmtListRow(builder)
            End Function
            
            ''' <summary>
            ''' Declares the typed row class to the base table, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetRebateAmtListRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the untyped event fires, then raises the typed event only if
            ''' a handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetRebateAmtListRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetRebateAmtListRowChanged(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, so a handler that throws here cancels the
            ''' change to the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetRebateAmtListRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetRebateAmtListRowChanging(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
