' Defines a strongly typed table nested in the DsProGenBo DataSet. It holds seventeen columns,
' each with a fixed type, nullability and length limit, and it is keyed uniquely on qEventTrxID.
' The public constructor builds the columns and constraints through InitClass. Clones and
' deserialized copies instead call InitVars, which rebinds the column fields by name to columns
' already in the collection. Rows are produced as sp_CheckPendingSettlementRow through
' NewRowFromBuilder, added whole or from seventeen values in column order, and found by key. The
' base table's change and delete notifications are re-raised as typed events that carry the row
' and its action.
Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckPendingSettlementDataTable
            Inherits TypedTableBase(Of sp_CheckPendingSettlementRow)
            
            ''' <summary>
            ''' Cached column references, one per column. InitClass fills them when the table is
            ''' built, and InitVars fills them again after a clone or deserialization. The typed
            ''' column properties below return these fields directly, so each field is Nothing until
            ''' one of those two methods has run.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor creates an empty table with no columns, so everything typed
                ' is added afterwards by InitClass.
                MyBase.New
                Me.TableName = "sp_CheckPendingSettlement"
                ' BeginInit and EndInit bracket the schema setup, so the columns and the
                ' primary-key constraint added in InitClass are committed together when EndInit
                ' runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table: name, case sensitivity,
            ''' locale, namespace, prefix and capacity. Columns and rows are not copied, and
            ''' InitClass is not called, so the column fields stay Nothing here. The source table
            ''' must belong to a DataSet, because its DataSet's settings are read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is set here only when the source table overrides its DataSet's
                ' value. Otherwise this table keeps inheriting the setting from whichever DataSet
                ' it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string. For example, a table using
                ' en-GB inside a DataSet using en-US gets its own locale, while matching names
                ' leave the locale inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with case sensitivity and locale, the namespace is copied only when it
                ' differs from the DataSet's, so a matching value stays inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' compared with any DataSet value.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The deserialization constructor. The base restores the schema and rows from the
            ''' serialized data, and InitVars then points the column fields at those restored
            ''' columns. Without that call every typed column property on the copy would return
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each typed column property returns the cached field. Callers can therefore reach a
            ''' column without a name lookup, for example to read its MaxLength or use it in
            ''' expressions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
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
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Reports Rows.Count. Rows marked Deleted stay in the collection until changes are
            ''' accepted, so they are still counted here.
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
            ''' Casts the row at the given position to the typed row class. The cast holds because
            ''' NewRowFromBuilder creates every row of this table as that class. An index outside 0
            ''' to Count - 1 fails in the Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckPendingSettlementRow
                Get
                    Return CType(Me.Rows(index),sp_CheckPendingSettlementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging before a change is applied. A handler that throws stops the
            ''' change, because the exception propagates out of the base notification path.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanging As sp_CheckPendingSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged after an add, edit or other row action has been applied. The
            ''' event arguments carry the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanged As sp_CheckPendingSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting before a row is marked deleted. Like the changing event, a
            ''' handler can abort the deletion by throwing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleting As sp_CheckPendingSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the row has been marked deleted. The row's current
            ''' values are no longer readable at that point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleted As sp_CheckPendingSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already created by this table, normally through
            ''' Newsp_CheckPendingSettlementRow. Constraints are checked on add: a qEventTrxID
            ''' already present, or a null in any column other than StockName, makes Rows.Add throw
            ''' and leaves the row detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Every column except StockName is declared
            ''' non-null, so all these values must be supplied for the add to succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckPendingSettlementRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal qCPCode As String,  _
                        ByVal Remarks As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal SettCurrency As String,  _
                        ByVal TranPrice As Double,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCNetProceed As Decimal) As sp_CheckPendingSettlementRow
                ' NewRow creates a detached row whose values come from the column defaults. The
                ' cast to the typed row is valid because of NewRowFromBuilder.
                Dim rowsp_CheckPendingSettlementRow As sp_CheckPendingSettlementRow = CType(Me.NewRow,sp_CheckPendingSettlementRow)
                ' The array order must match the column order set up in InitClass, because
                ' ItemArray assigns by position. For example, the thirteenth value goes to
                ' UnitFaceValue and the seventeenth to SCNetProceed. Reordering either list would
                ' silently put values in the wrong columns, or fail when the types clash.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, qFundCode, qStockCode, StockName, qCPCode, Remarks, TradeDate, PayDate, SettCurrency, TranPrice, UnitFaceValue, CostSC, CostFC, SCGrossProceed, SCNetProceed}
                ' Setting ItemArray applies each column's type and length rules. A string longer
                ' than its column's MaxLength, such as a three-character qTrnCode, raises an
                ' exception here, before the row reaches the table. A Nothing element leaves that
                ' column at its default value instead of setting it.
                rowsp_CheckPendingSettlementRow.ItemArray = columnValuesArray
                ' Adding the row checks the primary key and the non-null rules. A duplicate
                ' qEventTrxID, or a non-null column left empty by a Nothing argument, makes this
                ' call throw.
                Me.Rows.Add(rowsp_CheckPendingSettlementRow)
                Return rowsp_CheckPendingSettlementRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key set in InitClass, with the single key value
            ''' wrapped in a one-element array. It returns Nothing when no row has that qEventTrxID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_CheckPendingSettlementRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new table that CreateInstance supplies,
            ''' without any rows. InitVars then rebinds the clone's column fields to its own
            ''' columns, so its typed properties never point back at this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_CheckPendingSettlementDataTable = CType(MyBase.Clone,sp_CheckPendingSettlementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives the base class a way to create new tables of this typed class, which is why a
            ''' clone is itself an sp_CheckPendingSettlementDataTable and the cast in Clone
            ''' succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_CheckPendingSettlementDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name to a column already in the collection. The names
            ''' must match those used in InitClass exactly. A name with no matching column leaves
            ''' its field Nothing, and the typed property for it then returns Nothing as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            End Sub
            
            ''' <summary>
            ''' Creates the seventeen columns in the order that the ItemArray in
            ''' Addsp_CheckPendingSettlementRow relies on, then applies the key, nullability and
            ''' length rules. Because it adds columns unconditionally, it is called only from the
            ''' parameterless constructor and never on a table whose columns already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                ' TranPrice is the only Double column. The other amount columns use Decimal, so
                ' values passed or read for TranPrice do not carry Decimal's exact scale.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' The last argument marks this unique constraint as the primary key.
                ' FindByqEventTrxID depends on that key, because Rows.Find needs a primary key to
                ' work.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' The key column rejects nulls and duplicate values. Any add or edit that would
                ' break either rule throws rather than storing the row.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Each MaxLength caps the number of characters a string value may hold in that
                ' column. For example, qEventTrxID accepts at most 19 characters, and a
                ' 20-character value is rejected when it is assigned.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName has a length limit but no non-null rule. It is the only column that
                ' may hold DBNull, so it is the only one that can be left unset when a row is
                ' added.
                Me.columnStockName.MaxLength = 200
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so Remarks has no practical length cap. It must
                ' still hold a value, because nulls are not allowed.
                Me.columnRemarks.MaxLength = 2147483647
                ' Neither date column allows nulls, so both must be set before a row is added,
                ' even though they carry no length limit.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' SettCurrency is capped at three characters and must be present.
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' None of the numeric columns allows nulls. Any row added through
                ' Addsp_CheckPendingSettlementRow(row) must have every one of them set first.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that starts with default values. Nothing is added to
            ''' the table until the row is passed to Addsp_CheckPendingSettlementRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckPendingSettlementRow() As sp_CheckPendingSettlementRow
                Return CType(Me.NewRow,sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this method, which is what makes every row of this table the
            ''' typed class. The casts in Item, NewRow and the event handlers rely on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_CheckPendingSettlementRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, so that row arrays the base
            ''' creates for this table use that class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first and raises the untyped RowChanged event. The typed event
            ''' follows with the same row cast to sp_CheckPendingSettlementRow and the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_CheckPendingSettlementRowChanged(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. The base RowChanging event fires first, then the
            ''' typed one, and an exception from either handler stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CheckPendingSettlementRowChanging(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' After a deletion the base RowDeleted event fires, followed by the typed event.
            ''' Handlers receive the row already in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_CheckPendingSettlementRowDeleted(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked deleted, with the base event first and the typed one
            ''' second. A handler that throws leaves the row undeleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_CheckPendingSettlementRowDeleting(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
            ''' marks it Deleted. No deleted version is kept for later change tracking. A row that
            ''' does not belong to this table makes the call throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
