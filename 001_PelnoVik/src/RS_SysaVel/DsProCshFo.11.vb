' Defines part of a typed DataSet: the tail of one result table class and the whole of a second,
' each exposing rows and columns through typed members over the untyped DataTable base. The first
' class relays the base row change and delete notifications as typed events, removes typed rows,
' and supplies the XML schema used when the table is serialized on its own, registering the
' dataset schema in the caller's set at most once per identical copy. The second class keeps one
' cached DataColumn field for each of its 24 columns, and InitVars binds those fields by column
' name. The deserialization constructor and Clone both call InitVars, because the column
' properties only return those cached fields. Rows can be added either as a prepared row or from
' 24 values given in column order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummaryTotalSumSameDateRow)
            
            ''' <summary>
            ''' Calls the base first so the untyped RowChanging event is raised, then raises the
            ''' typed event. The cast assumes every row in this table is of the typed row class, and
            ''' it throws InvalidCastException otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Checking the event's backing delegate before RaiseEvent means the typed
                ' event-args object is only allocated when at least one handler is attached.
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowChanging(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This runs after the row has been marked deleted, so handlers of the typed event get
            ''' a row whose current values can no longer be read. Only the original version of the
            ''' row's data is still available.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleted(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This runs before the deletion takes effect. Handlers still see the row with its
            ''' current values, in the same typed form as the changing and deleted notifications.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummaryTotalSumSameDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleting(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection completely, which is the same as
            ''' deleting it and then accepting the change. A later database update therefore sees no
            ''' pending delete for it. Use the row's Delete method instead when the deletion must be
            ''' written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the schema provider named for the table's XML serialization. It returns a
            ''' complex type made of an open sequence of XML Schema elements followed by one
            ''' required diffgram element, with two fixed attributes that identify the dataset
            ''' namespace and this table type. As a side effect it makes sure the dataset's own
            ''' schema is in xs, adding it only when no byte-identical copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue is how the schema object
                ' model expresses zero or more, that is, an unbounded number of inline schema
                ' elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram element has MinOccurs 1 and keeps the default MaxOccurs of 1, so
                ' exactly one diffgram block must follow the inline schema.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates the wildcard content only when a matching schema is
                ' available and accepts it otherwise.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value lets a reader check that the serialized table belongs
                ' to this dataset's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionSummaryTotalSumSameDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared against any schema already registered under the
                ' same target namespace. This keeps repeated calls from adding it a second time.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing under this target namespace, the comparison is skipped and
                ' the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized into s1 once. Each existing schema is
                        ' then serialized into s2, and the two are compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 so it can be reused for every schema in the
                            ' loop, without leftover bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the length test skips
                            ' the byte loop for them. For example, lengths 1200 and 1180 are
                            ' rejected at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step, and the loop stops at the end of
                                ' s1 or at the first pair of bytes that differ. For example, with
                                ' two 3-byte streams that differ in byte 0, s1 ends at position 1,
                                ' not 3, so that schema is not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 is at its end, the schema is counted as already present,
                                ' and the type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every way out, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs had no schema under the namespace or none compared
                ' equal, so the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetPlacementandProposeDealDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetPlacementandProposeDealRow)
            
            ''' <summary>
            ''' Each column field is a cached reference to a column in this table's Columns
            ''' collection. InitVars sets them, and the matching Column properties return them.
            ''' Until InitVars runs they stay Nothing, and so do those properties.
            ''' </summary>
            Private columnqCshTrnID As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnMaturityPrinciple As Global.System.Data.DataColumn
            
            Private columnFaceValue As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqCshType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnSourceBankAccNo As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnUploaded As Global.System.Data.DataColumn
            
            Private columnRolloverFlag As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnFIDealer As Global.System.Data.DataColumn
            
            Private columnInterestRM As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnFoCshAccruedValuation As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before initialization begins. BeginInit and EndInit bracket
            ''' InitClass so the table is set up as one unit before it is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetPlacementandProposeDeal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table that takes its settings from an untyped table. Columns
            ''' and rows are not copied, and InitVars is not called here. table.DataSet must not be
            ''' Nothing, or the comparisons throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Settings the source inherited are left to be
                ' inherited here too. Locales are compared by their culture name string.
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
            ''' The base constructor rebuilds the columns from the serialized data. InitVars must
            ''' follow, or every column field and Column property would stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the field cached by InitVars. They do no lookup of
            ''' their own and do not re-check that the column is still in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshTrnID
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
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityPrincipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityPrinciple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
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
            Public ReadOnly Property qCshTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSourceBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RolloverFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRolloverFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFIDealer
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInterestRM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFoCshAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' The same value as Rows.Count. It is hidden from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional typed access to a row. An index outside 0 to Count minus 1 throws from
            ''' the underlying rows collection, and the cast assumes the row is of the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetPlacementandProposeDealRow
                Get
                    Return CType(Me.Rows(index),sp_GetPlacementandProposeDealRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events carry sp_GetPlacementandProposeDealRow instances through
            ''' sp_GetPlacementandProposeDealRowChangeEventHandler, for changing, changed, deleting
            ''' and deleted notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPlacementandProposeDealRowChanging As sp_GetPlacementandProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPlacementandProposeDealRowChanged As sp_GetPlacementandProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPlacementandProposeDealRowDeleting As sp_GetPlacementandProposeDealRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetPlacementandProposeDealRowDeleted As sp_GetPlacementandProposeDealRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and not already belong to a table. Adding
            ''' a row that belongs to another table throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetPlacementandProposeDealRow(ByVal row As sp_GetPlacementandProposeDealRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. The parameters are typed as .NET
            ''' value types, so this overload cannot put DBNull into the Double, Decimal, Date or
            ''' Integer columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetPlacementandProposeDealRow(ByVal qCshTrnID As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal Rate As Double, ByVal MaturityPrinciple As Decimal, ByVal FaceValue As Decimal, ByVal SettCurrency As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal qCshType As String, ByVal qCPCode As String, ByVal SourceBankAccNo As String, ByVal ExchgRateSF As Double, ByVal CustodianCode As String, ByVal Uploaded As String, ByVal RolloverFlag As Integer, ByVal Tenor As Integer, ByVal FIDealer As String, ByVal InterestRM As Decimal, ByVal Remarks As String, ByVal FoCshAccruedValuation As Integer) As sp_GetPlacementandProposeDealRow
                Dim rowsp_GetPlacementandProposeDealRow As sp_GetPlacementandProposeDealRow = CType(Me.NewRow,sp_GetPlacementandProposeDealRow)
                ' ItemArray assigns by position, so this array must follow the table's column
                ' order: qCshTrnID lands in column 0 and FoCshAccruedValuation in column 23.
                ' Reordering the parameters or the columns silently moves values into the wrong
                ' fields.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, SettCurrency, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, Uploaded, RolloverFlag, Tenor, FIDealer, InterestRM, Remarks, FoCshAccruedValuation}
                ' All values are set on the detached row first, so constraints are checked against
                ' the complete row when Rows.Add attaches it.
                rowsp_GetPlacementandProposeDealRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetPlacementandProposeDealRow)
                Return rowsp_GetPlacementandProposeDealRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance created by CreateInstance.
            ''' InitVars then points the clone's column fields at the clone's own columns, so its
            ''' Column properties do not return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GetPlacementandProposeDealDataTable = CType(MyBase.Clone,sp_GetPlacementandProposeDealDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table, for example in Clone.
            ''' Returning the typed class is what makes the cast in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetPlacementandProposeDealDataTable()
            End Function
            
            ''' <summary>
            ''' Each column is looked up by name. The string indexer returns Nothing for a name that
            ''' does not exist, so a renamed or missing column leaves its field Nothing instead of
            ''' throwing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
                Me.columnFaceValue = MyBase.Columns("FaceValue")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqCshType = MyBase.Columns("qCshType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnFIDealer = MyBase.Columns("FIDealer")
                Me.columnInterestRM = MyBase.Columns("InterestRM")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnFoCshAccruedValuation = MyBase.Columns("FoCshAccruedValuation")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
