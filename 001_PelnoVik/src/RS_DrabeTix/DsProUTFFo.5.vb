' Defines a typed in-memory table with fifteen columns, nested in the DsProUTFFo DataSet, whose
' rows are sp_GetUnitTransferByDateNGroupIDRow objects. The public constructor builds the schema
' through InitClass. The serialization constructor and Clone run InitVars instead, which only
' re-binds the cached column fields to columns that already exist. Every column accessor returns
' one of those cached fields, so InitVars must run whenever Columns is filled by anything other
' than InitClass. Row creation goes through NewRowFromBuilder so rows are typed, and the four On*
' overrides turn base row events into typed events.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetUnitTransferByDateNGroupIDDataTable
            Inherits TypedTableBase(Of sp_GetUnitTransferByDateNGroupIDRow)
            
            ''' <summary>
            ''' Each column field below caches one DataColumn so accessors skip a by-name lookup;
            ''' InitClass sets them when a new table is built, and InitVars reassigns them after
            ''' cloning or deserialization.
            ''' </summary>
            Private columnEdit As DataColumn
            
            ''' <summary>
            ''' ID is required and capped at 20 characters by InitClass, so a 21-character value is
            ''' rejected when assigned to a row.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnStockCode As DataColumn
            
            ''' <summary>
            ''' FundFrom is required while FundTo may be null; both are capped at 15 characters.
            ''' </summary>
            Private columnFundFrom As DataColumn
            
            Private columnFundTo As DataColumn
            
            ''' <summary>
            ''' AgentFrom is required while AgentTo may be null, mirroring the FundFrom/FundTo pair;
            ''' both hold at most 15 characters.
            ''' </summary>
            Private columnAgentFrom As DataColumn
            
            Private columnAgentTo As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            ''' <summary>
            ''' Units and Amount are Decimal columns that InitClass leaves nullable, unlike
            ''' TransferFee, which is required.
            ''' </summary>
            Private columnUnits As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnUploaded As DataColumn
            
            Private columnExcludeCost As DataColumn
            
            Private columnFullTransfer As DataColumn
            
            Private columnTransferFee As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' A fresh table starts with no columns, so the schema must be built here before
                ' any row is created or any accessor is read.
                MyBase.New
                Me.TableName = "sp_GetUnitTransferByDateNGroupID"
                ' BeginInit and EndInit bracket InitClass, the ISupportInitialize pair, so the
                ' table finishes its initialization only after every column and constraint is in
                ' place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table but builds no columns, so the
                ' column fields stay Nothing until columns are added and InitVars runs.
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is dereferenced here, so the source table must belong to a
                ' DataSet; the setting is copied only when it differs from the DataSet's, leaving
                ' matching values to be inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, then
                ' InitVars points the cached fields at those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every column accessor below, returns the cached field rather than looking the
            ''' column up, so it reflects whatever InitClass or InitVars last assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EditColumn() As DataColumn
                Get
                    Return Me.columnEdit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCodeColumn() As DataColumn
                Get
                    Return Me.columnStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundFromColumn() As DataColumn
                Get
                    Return Me.columnFundFrom
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundToColumn() As DataColumn
                Get
                    Return Me.columnFundTo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentFromColumn() As DataColumn
                Get
                    Return Me.columnAgentFrom
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentToColumn() As DataColumn
                Get
                    Return Me.columnAgentTo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As DataColumn
                Get
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullTransferColumn() As DataColumn
                Get
                    Return Me.columnFullTransfer
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As DataColumn
                Get
                    Return Me.columnTransferFee
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) keeps it out of property grids.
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
            ''' Default indexer, so table(i) returns a typed row; an index outside 0 to Count-1
            ''' throws from Rows, and the cast holds because NewRowFromBuilder makes every row of
            ''' this type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetUnitTransferByDateNGroupIDRow
                Get
                    Return CType(Me.Rows(index),sp_GetUnitTransferByDateNGroupIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handler; a handler that throws stops the
            ''' pending change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUnitTransferByDateNGroupIDRowChanging As sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once a row change has been applied, carrying the typed row
            ''' and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUnitTransferByDateNGroupIDRowChanged As sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUnitTransferByDateNGroupIDRowDeleting As sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted; the row's current values
            ''' can no longer be read at that point.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUnitTransferByDateNGroupIDRowDeleted As sp_GetUnitTransferByDateNGroupIDRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow or
            ''' Newsp_GetUnitTransferByDateNGroupIDRow; Rows.Add throws ArgumentException for a row
            ''' that belongs to another table or has already been added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetUnitTransferByDateNGroupIDRow(ByVal row As sp_GetUnitTransferByDateNGroupIDRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetUnitTransferByDateNGroupIDRow( _
                        ByVal Edit As String,  _
                        ByVal ID As String,  _
                        ByVal StockCode As String,  _
                        ByVal FundFrom As String,  _
                        ByVal FundTo As String,  _
                        ByVal AgentFrom As String,  _
                        ByVal AgentTo As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal Units As Decimal,  _
                        ByVal Amount As Decimal,  _
                        ByVal Uploaded As String,  _
                        ByVal ExcludeCost As Boolean,  _
                        ByVal FullTransfer As Boolean,  _
                        ByVal TransferFee As Decimal) As sp_GetUnitTransferByDateNGroupIDRow
                ' Creates a detached row carrying the column defaults, which the whole-row
                ' assignment below then overwrites.
                Dim rowsp_GetUnitTransferByDateNGroupIDRow As sp_GetUnitTransferByDateNGroupIDRow = CType(Me.NewRow,sp_GetUnitTransferByDateNGroupIDRow)
                ' Values must follow the column order set in InitClass: Edit at position 0, ID at
                ' 1 and so on up to TransferFee at 14. Reordering either list silently puts values
                ' in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {Edit, ID, StockCode, FundFrom, FundTo, AgentFrom, AgentTo, TradeDate, ValueDate, Units, Amount, Uploaded, ExcludeCost, FullTransfer, TransferFee}
                ' Setting ItemArray applies each column's type, MaxLength and AllowDBNull checks,
                ' so an ID longer than 20 characters or a StockCode over 50 throws before the row
                ' is added.
                rowsp_GetUnitTransferByDateNGroupIDRow.ItemArray = columnValuesArray
                ' The row is added and fires the Changing/Changed events before the caller
                ' receives it.
                Me.Rows.Add(rowsp_GetUnitTransferByDateNGroupIDRow)
                Return rowsp_GetUnitTransferByDateNGroupIDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema onto a new instance made by CreateInstance, so
                ' the cast to this typed class holds.
                Dim cln As sp_GetUnitTransferByDateNGroupIDDataTable = CType(MyBase.Clone,sp_GetUnitTransferByDateNGroupIDDataTable)
                ' The clone's fields would otherwise point at this table's columns, so InitVars
                ' re-binds them to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a new table of the same kind, as in
                ' Clone, so the copy stays typed.
                Return New sp_GetUnitTransferByDateNGroupIDDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name in the existing Columns collection; a name that is
                ' not found yields Nothing, so every name here must match the one used in
                ' InitClass.
                Me.columnEdit = MyBase.Columns("Edit")
                Me.columnID = MyBase.Columns("ID")
                Me.columnStockCode = MyBase.Columns("StockCode")
                Me.columnFundFrom = MyBase.Columns("FundFrom")
                Me.columnFundTo = MyBase.Columns("FundTo")
                Me.columnAgentFrom = MyBase.Columns("AgentFrom")
                Me.columnAgentTo = MyBase.Columns("AgentTo")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnExcludeCost = MyBase.Columns("ExcludeCost")
                Me.columnFullTransfer = MyBase.Columns("FullTransfer")
                Me.columnTransferFee = MyBase.Columns("TransferFee")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Add order fixes each column's position, which the ItemArray in the Add function
                ' relies on; every column uses MappingType.Element, so it is written as a child
                ' element in XML.
                Me.columnEdit = New DataColumn("Edit", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEdit)
                Me.columnID = New DataColumn("ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnStockCode = New DataColumn("StockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCode)
                Me.columnFundFrom = New DataColumn("FundFrom", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundFrom)
                Me.columnFundTo = New DataColumn("FundTo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundTo)
                Me.columnAgentFrom = New DataColumn("AgentFrom", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentFrom)
                Me.columnAgentTo = New DataColumn("AgentTo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentTo)
                ' TradeDate and ValueDate are typed Date and both are required, so a row cannot be
                ' stored without either date.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                ' ExcludeCost and FullTransfer are Boolean columns marked non-null further down,
                ' so each row must hold an explicit True or False.
                Me.columnExcludeCost = New DataColumn("ExcludeCost", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcludeCost)
                Me.columnFullTransfer = New DataColumn("FullTransfer", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullTransfer)
                Me.columnTransferFee = New DataColumn("TransferFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferFee)
                ' Edit is read-only with a one-character limit, so ordinary code cannot change it
                ' once a row has been added.
                Me.columnEdit.ReadOnly = true
                Me.columnEdit.MaxLength = 1
                ' The required columns are ID, StockCode, FundFrom, AgentFrom, TradeDate,
                ' ValueDate, Uploaded, ExcludeCost, FullTransfer and TransferFee; a DBNull in any
                ' of them is rejected.
                Me.columnID.AllowDBNull = false
                Me.columnID.MaxLength = 20
                Me.columnStockCode.AllowDBNull = false
                Me.columnStockCode.MaxLength = 50
                Me.columnFundFrom.AllowDBNull = false
                Me.columnFundFrom.MaxLength = 15
                Me.columnFundTo.MaxLength = 15
                Me.columnAgentFrom.AllowDBNull = false
                Me.columnAgentFrom.MaxLength = 15
                Me.columnAgentTo.MaxLength = 15
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                ' Uploaded is required and limited to two characters, so a value such as "Yes"
                ' would be rejected for length.
                Me.columnUploaded.AllowDBNull = false
                Me.columnUploaded.MaxLength = 2
                Me.columnExcludeCost.AllowDBNull = false
                Me.columnFullTransfer.AllowDBNull = false
                Me.columnTransferFee.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetUnitTransferByDateNGroupIDRow() As sp_GetUnitTransferByDateNGroupIDRow
                ' Returns a detached row with the column defaults; it is not in Rows until passed
                ' to Addsp_GetUnitTransferByDateNGroupIDRow.
                Return CType(Me.NewRow,sp_GetUnitTransferByDateNGroupIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, which is why every row in the table is a
                ' sp_GetUnitTransferByDateNGroupIDRow.
                Return New sp_GetUnitTransferByDateNGroupIDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays, such
                ' as the arrays returned by Select.
                Return GetType(sp_GetUnitTransferByDateNGroupIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so handlers attached to the untyped RowChanged
                ' event see the change before the typed event fires.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetUnitTransferByDateNGroupIDRowChanged(Me, New sp_GetUnitTransferByDateNGroupIDRowChangeEvent(CType(e.Row,sp_GetUnitTransferByDateNGroupIDRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed; an exception from the base or typed handler
                ' stops the proposed value from being stored.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetUnitTransferByDateNGroupIDRowChanging(Me, New sp_GetUnitTransferByDateNGroupIDRowChangeEvent(CType(e.Row,sp_GetUnitTransferByDateNGroupIDRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the row is marked deleted, following the same base-then-typed order
                ' as the other overrides.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetUnitTransferByDateNGroupIDRowDeleted(Me, New sp_GetUnitTransferByDateNGroupIDRowChangeEvent(CType(e.Row,sp_GetUnitTransferByDateNGroupIDRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete, so handlers can still read the row's current values
                ' here.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetUnitTransferByDateNGroupIDRowDeleting(Me, New sp_GetUnitTransferByDateNGroupIDRowChangeEvent(CType(e.Row,sp_GetUnitTransferByDateNGroupIDRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetUnitTransferByDateNGroupIDRow(ByVal row As sp_GetUnitTransferByDateNGroupIDRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no delete is left for later change tracking to pick up.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
