' Defines a strongly typed DataTable, nested in the DsProGenBo DataSet. Each of its rows holds
' seventeen values: nine strings, two dates, one Double and five Decimal amounts, with qEventTrxID
' as the unique key. The public constructor builds the schema through InitClass. Deserialization
' and Clone reuse columns that already exist and call InitVars to point the column fields at them.
' Rows are made through NewRow, which goes to NewRowFromBuilder, so each row is a
' sp_CheckPendingSettlementRow and the casts in Item, Find and the Add methods hold. Row change
' and delete notifications from the base table are raised again as typed events that carry the
' cast row and its action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckPendingSettlementDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckPendingSettlementRow)
            
            ''' <summary>
            ''' InitClass sets each column field when the table is built, and InitVars rebinds it by
            ''' name after deserialization or Clone; the typed properties below only return these
            ''' fields. qEventTrxID is the primary key, so it is non-null, unique and at most 19
            ''' characters.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 2 characters; assigning a three-character string raises an
            ''' ArgumentException.
            ''' </summary>
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 3 characters.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 15 characters.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 50 characters.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass leaves only this column able to hold DBNull; it is capped at 200
            ''' characters.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 20 characters.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null with no practical length cap, so a row with no text here needs an empty
            ''' string rather than DBNull.
            ''' </summary>
            Private columnRemarks As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate and PayDate are Date columns, and both reject DBNull.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Non-null, at most 3 characters.
            ''' </summary>
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Stored as Double, unlike the five amount columns after it, which are Decimal;
            ''' arithmetic that mixes them converts between binary floating point and Decimal.
            ''' </summary>
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Decimal and non-null, as are UnitFaceValue, CostFC, SCGrossProceed and SCNetProceed.
            ''' </summary>
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its full schema. BeginInit and EndInit wrap InitClass, so
            ''' the columns and the key constraint are set up as a single initialization before the
            ''' table is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the name the table goes by inside a DataSet and in XML written from
                ' or read into it.
                Me.TableName = "sp_CheckPendingSettlement"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another DataTable. It copies no columns or rows and
            ''' does not call InitClass, so the column fields stay Nothing until InitVars runs. The
            ''' source table must belong to a DataSet, because its DataSet's properties are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its own DataSet; when they match, this table keeps following the DataSet it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, for example "en-US" against "en-GB", not by object
                ' reference.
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
            ''' Restores a serialized table. The base constructor rebuilds the columns, constraints
            ''' and rows from the stream, and InitVars then binds the column fields to those
            ''' restored columns by name. Without that call, every typed column property would
            ''' return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Typed accessors for the column objects let filters, sorting, expressions or binding
            ''' refer to a column without repeating its name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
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
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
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
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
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
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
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
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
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
            Public ReadOnly Property SCGrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every DataRow in Rows, including rows marked Deleted whose changes are not
            ''' yet accepted. Browsable(false) keeps it out of property grids.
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
            ''' Returns the row at a zero-based position in Rows. A position outside 0 to Count
            ''' minus 1 raises an IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckPendingSettlementRow
                Get
                    Return CType(Me.Rows(index),sp_CheckPendingSettlementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed forms of the base RowChanging, RowChanged, RowDeleting and RowDeleted events,
            ''' raised by the overrides near the end of the class with the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanging As sp_CheckPendingSettlementRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowChanged As sp_CheckPendingSettlementRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleting As sp_CheckPendingSettlementRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckPendingSettlementRowDeleted As sp_CheckPendingSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by Newsp_CheckPendingSettlementRow, and the constraint checks run
            ''' here. A duplicate qEventTrxID raises a ConstraintException, and DBNull in a non-null
            ''' column raises a NoNullAllowedException. Rows.Add refuses a row that already belongs
            ''' to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller keeps a
            ''' reference.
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
                Dim rowsp_CheckPendingSettlementRow As sp_CheckPendingSettlementRow = CType(Me.NewRow,sp_CheckPendingSettlementRow)
                ' Values go to columns by position, so this order must match the column order in
                ' InitClass. Swapping TradeDate and PayDate here would quietly store each date in
                ' the other column, and a wider shift would fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, qFundCode, qStockCode, StockName, qCPCode, Remarks, TradeDate, PayDate, SettCurrency, TranPrice, UnitFaceValue, CostSC, CostFC, SCGrossProceed, SCNetProceed}
                ' Assigning ItemArray checks each value against its column's type and MaxLength,
                ' so a four-character SettCurrency fails here, before the row is added.
                rowsp_CheckPendingSettlementRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key: a second row with the same qEventTrxID raises a
                ' ConstraintException and leaves the table unchanged.
                Me.Rows.Add(rowsp_CheckPendingSettlementRow)
                Return rowsp_CheckPendingSettlementRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key set in InitClass and returns Nothing when no
            ''' row has that qEventTrxID. The comparison follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_CheckPendingSettlementRow
                ' The key array holds one element because the primary key has exactly one column.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but not the rows. MyBase.Clone makes the new object through
            ''' CreateInstance, which is why this cast holds. InitVars then rebinds the copy's
            ''' column fields by name to the columns the copy holds once cloning is done.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_CheckPendingSettlementDataTable = CType(MyBase.Clone,sp_CheckPendingSettlementDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Hands the base class a new instance of this typed table, so base operations that
            ''' create tables, Clone among them, yield this type and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_CheckPendingSettlementDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field by name to the column now in Columns. A missing name gives
            ''' Nothing for that field instead of an error, so renaming a column in InitClass means
            ''' renaming its lookup here as well.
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
            ''' Builds the schema in a fixed order: the seventeen columns, then the key constraint,
            ''' then nullability and length limits. The order in which columns are added sets the
            ''' ItemArray positions that the Add function depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is mapped as an XML element, so when the table is written as XML
                ' each value is a child element of its row, not an attribute.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' The True argument makes Constraint1 the table's primary key, which Rows.Find in
                ' FindByqEventTrxID relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength applies only to string columns; a 20-character qEventTrxID is rejected
                ' when assigned.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName gets a length cap, but AllowDBNull keeps its default, so the column
                ' can hold DBNull.
                Me.columnStockName.MaxLength = 200
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit even
                ' though it must be non-null.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' The date, price and amount columns get no MaxLength, since it only applies to
                ' strings; they are only made non-null.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema. It is not in Rows until it is
            ''' passed to Addsp_CheckPendingSettlementRow, and its non-null columns are not checked
            ''' before then.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckPendingSettlementRow() As sp_CheckPendingSettlementRow
                Return CType(Me.NewRow,sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this for each row, so each row in this table is a
            ''' sp_CheckPendingSettlementRow, and the casts in the other methods depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_CheckPendingSettlementRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it builds arrays of rows for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_CheckPendingSettlementRow)
            End Function
            
            ''' <summary>
            ''' Each of these overrides calls the base first, so the plain DataTable event fires
            ''' before the typed one. The typed event is raised only when a handler is attached,
            ''' with the row cast to this table's row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_CheckPendingSettlementRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckPendingSettlementRowChanged(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row change takes effect; e.Action says whether it is an add, change,
            ''' commit, rollback or other action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_CheckPendingSettlementRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckPendingSettlementRowChanging(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. The row passed is then in the Deleted state,
            ''' so reading its current values raises a DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CheckPendingSettlementRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckPendingSettlementRowDeleted(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, while its values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CheckPendingSettlementRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckPendingSettlementRowDeleting(Me, New sp_CheckPendingSettlementRowChangeEvent(CType(e.Row,sp_CheckPendingSettlementRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of Rows entirely instead of marking it Deleted, so it never
            ''' appears under DataRowState.Deleted for GetChanges or an adapter update. Call Delete
            ''' on the row when the deletion must be kept as a pending change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckPendingSettlementRow(ByVal row As sp_CheckPendingSettlementRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
