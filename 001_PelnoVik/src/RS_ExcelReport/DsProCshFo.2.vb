' Defines one strongly typed data table with fourteen columns (four identifying fields plus ten
' decimal amounts) and the start of a second table. InitClass builds the columns, and InitVars
' later looks the same columns up by name to set the cached column fields. The typed accessors,
' the row add and remove methods, and the forwarded row events all depend on those fields and on
' NewRowFromBuilder producing the typed row class. GetTypedTableSchema supplies the XML schema
' type for the table and registers the owning DataSet's schema in the caller's schema set. The
' second table's constructor names the table and builds its columns between BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RptRCCashFlowDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
            
            ''' <summary>
            ''' Builds a typed table from an existing DataTable by copying only table-level
            ''' settings, not columns or rows, and it does not call InitVars, so the column fields
            ''' stay Nothing until InitVars runs. The table passed in must belong to a DataSet,
            ''' because table.DataSet is read unconditionally below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's value, so a table that matches its DataSet keeps following the
                ' DataSet's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name. For
                ' example, "en-US" on both the table and the DataSet compares equal, so Locale is
                ' left unset here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they match the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor restores the schema and data from
            ''' the serialization info, and InitVars then binds the column fields to the restored
            ''' columns by name. Without InitVars, every column accessor property would return
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached field set by InitClass or InitVars. No lookup
            ''' happens here, so the value is Nothing if neither has run on this instance.
            ''' </summary>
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
            Public ReadOnly Property PrintPageFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrintPageFlag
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
            Public ReadOnly Property AdditionalCashColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAdditionalCash
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActualBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActualBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClosingBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClosingBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalPlacementColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalPlacement
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
            ''' Index is zero-based, and values outside 0 to Count-1 are rejected by the Rows
            ''' collection. The cast holds because NewRowFromBuilder makes every row of this table
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RptRCCashFlowDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RptRCCashFlowDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that was already built, typically one from Newsp_RptRCCashFlowDetailsRow.
            ''' A row that already belongs to a table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. The arguments are placed by position,
            ''' so their order must match the column order created in InitClass. FundName,
            ''' PrintPageFlag and qCPCode are non-nullable columns, so Nothing passed for FundName
            ''' or qCPCode is rejected when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RptRCCashFlowDetailsRow(ByVal qFundCode As String, ByVal FundName As String, ByVal PrintPageFlag As Short, ByVal qCPCode As String, ByVal AdditionalCash As Decimal, ByVal CapitalInOut As Decimal, ByVal ActualBankBalance As Decimal, ByVal GLBankBalance As Decimal, ByVal EffectiveBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal CashAvailable As Decimal, ByVal ClosingBankBalance As Decimal, ByVal TotalPlacement As Decimal) As sp_RptRCCashFlowDetailsRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowsp_RptRCCashFlowDetailsRow As sp_RptRCCashFlowDetailsRow = CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
                ' Position matters here. For example, the third value, PrintPageFlag, lands in the
                ' third column created by InitClass, and qCPCode in the fourth.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, PrintPageFlag, qCPCode, AdditionalCash, CapitalInOut, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, ClosingBankBalance, TotalPlacement}
                ' Assigning ItemArray sets all fourteen columns at once on the detached row,
                ' before it enters the table.
                rowsp_RptRCCashFlowDetailsRow.ItemArray = columnValuesArray
                ' Row-changing and row-changed handlers, including the typed events below, fire
                ' during this Add.
                Me.Rows.Add(rowsp_RptRCCashFlowDetailsRow)
                Return rowsp_RptRCCashFlowDetailsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
            ''' InitVars then points the clone's column fields at the clone's own columns, so its
            ''' accessors do not refer to this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_RptRCCashFlowDetailsDataTable = CType(MyBase.Clone,sp_RptRCCashFlowDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes base-class copying and cloning create this typed class rather than a plain
            ''' DataTable, so the cast in Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RptRCCashFlowDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing column collection rather than creating
            ''' it. A column name that is absent gives Nothing for that field. Call it whenever the
            ''' columns were built by something other than InitClass, such as deserialization or
            ''' cloning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnAdditionalCash = MyBase.Columns("AdditionalCash")
                Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
                Me.columnActualBankBalance = MyBase.Columns("ActualBankBalance")
                Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
                Me.columnEffectiveBankBalance = MyBase.Columns("EffectiveBankBalance")
                Me.columnInflow = MyBase.Columns("Inflow")
                Me.columnOutflow = MyBase.Columns("Outflow")
                Me.columnCashAvailable = MyBase.Columns("CashAvailable")
                Me.columnClosingBankBalance = MyBase.Columns("ClosingBankBalance")
                Me.columnTotalPlacement = MyBase.Columns("TotalPlacement")
            End Sub
            
            ''' <summary>
            ''' Creates all fourteen columns in a fixed order, and that order fixes the positions
            ''' used by the ItemArray in the Add function above. MappingType.Element makes each
            ''' column serialize as a child element in XML.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Only the four leading columns carry text or a short value. Every column from
                ' AdditionalCash through TotalPlacement is Decimal.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnPrintPageFlag = New Global.System.Data.DataColumn("PrintPageFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintPageFlag)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnAdditionalCash = New Global.System.Data.DataColumn("AdditionalCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalCash)
                Me.columnCapitalInOut = New Global.System.Data.DataColumn("CapitalInOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                Me.columnActualBankBalance = New Global.System.Data.DataColumn("ActualBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActualBankBalance)
                Me.columnGLBankBalance = New Global.System.Data.DataColumn("GLBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnEffectiveBankBalance = New Global.System.Data.DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveBankBalance)
                Me.columnInflow = New Global.System.Data.DataColumn("Inflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New Global.System.Data.DataColumn("Outflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnClosingBankBalance = New Global.System.Data.DataColumn("ClosingBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClosingBankBalance)
                Me.columnTotalPlacement = New Global.System.Data.DataColumn("TotalPlacement", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPlacement)
                ' The text columns get length limits and three columns are made non-nullable.
                ' qFundCode is nullable with at most 15 characters, so a 16-character fund code is
                ' rejected. FundName is required with at most 350 characters, PrintPageFlag is
                ' required, and qCPCode is required with at most 20 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnPrintPageFlag.AllowDBNull = false
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' All ten decimal amounts are read-only. Once a row is in the table, assigning one
                ' of them raises ReadOnlyException, so these values are supplied when the whole
                ' row is created or loaded.
                Me.columnAdditionalCash.ReadOnly = true
                Me.columnCapitalInOut.ReadOnly = true
                Me.columnActualBankBalance.ReadOnly = true
                Me.columnGLBankBalance.ReadOnly = true
                Me.columnEffectiveBankBalance.ReadOnly = true
                Me.columnInflow.ReadOnly = true
                Me.columnOutflow.ReadOnly = true
                Me.columnCashAvailable.ReadOnly = true
                Me.columnClosingBankBalance.ReadOnly = true
                Me.columnTotalPlacement.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema. It is not part of the table
            ''' until it is passed to Addsp_RptRCCashFlowDetailsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RptRCCashFlowDetailsRow() As sp_RptRCCashFlowDetailsRow
                Return CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
            End Function
            
            ''' <summary>
            ''' Row factory that the base class uses for every new row. It is the single place that
            ''' guarantees all rows in this table are the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RptRCCashFlowDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that row arrays it creates use that
            ''' type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RptRCCashFlowDetailsRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so ordinary RowChanged handlers run, then raises the typed
            ''' event. The event is raised only if it has subscribers, so no event-args object is
            ''' created when nobody listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowChangedEvent) Is Nothing) Then
                    ' Wraps the same row, cast to the typed class, together with the action, such
                    ' as Add or Change, reported by the base event.
                    RaiseEvent sp_RptRCCashFlowDetailsRowChanged(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notification raised before a change is committed. A handler
            ''' that throws here stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowChanging(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row passed on is the deleted row itself, which is
            ''' still the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowDeleted(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a deletion takes effect, with the same base-then-typed ordering as the
            ''' other handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowDeleting(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete,
            ''' which only marks it Deleted and keeps it for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProvider attribute on this kind of table. It
            ''' builds a complex type whose content is any XSD-namespace elements followed by one
            ''' diffgram element, plus two fixed attributes. It then makes sure the owning DataSet's
            ''' schema is present in xs, and returns the type either way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue allows zero or more inline
                ' schema elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear exactly once, because MaxOccurs is left at its
                ' default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the namespace attribute to the DataSet's namespace and the table
                ' type name attribute to this class's name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RptRCCashFlowDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds schemas for the same
                ' target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate schema is
                        ' rewritten into s2 after truncating it to zero length.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped without reading. For
                            ' example, a 2,000-byte s1 against a 2,004-byte s2 moves straight on
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left their positions at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' unequal pair or when s1's position reaches its length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return inside the loop, so
                        ' both memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched, or when the namespace was absent. The
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetMaxPrintPageFlagDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetMaxPrintPageFlagRow)
            
            ''' <summary>
            ''' Names the table, then builds its columns between BeginInit and EndInit so that
            ''' initialization-time processing waits until all columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetMaxPrintPageFlag"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
