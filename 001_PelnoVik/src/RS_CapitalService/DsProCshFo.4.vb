' Defines, inside the DsProCshFo dataset, a typed table with fourteen columns for a fund cash-flow
' report: two fund and counterparty codes, a fund name, a short page flag and ten decimal balance
' and flow figures. The dataset also gets the start of a second typed table that holds a
' MaxPrintPage column. Rows are created only through NewRow, which the base DataTable routes to
' NewRowFromBuilder, so every row is the typed row class and the casts used by the indexer, the
' add methods and the events always succeed. InitVars binds the column fields to columns that
' already exist, whether they came from InitClass, a clone or deserialization, so it must run
' after those columns are in place. The four row-event overrides re-raise base notifications as
' typed events, and GetTypedTableSchema describes the table for XML serialization.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_RptRCCashFlowDetailsDataTable
            Inherits TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
            
            ''' <summary>
            ''' Wraps the settings of an existing untyped table without copying its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' dataset's values, so a table that matches its dataset keeps inheriting those values.
            ''' Prefix and MinimumCapacity are copied unconditionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, a table set to fr-FR
                ' inside an en-US dataset gets fr-FR assigned, while an en-US table is left to
                ' inherit.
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
            ''' Serialization constructor. The base restores columns and rows from info, then
            ''' InitVars points the column fields at the restored columns by name. Without that
            ''' call, every column accessor would return Nothing after deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field that InitVars or InitClass assigned. It can
            ''' be used to index rows by column object instead of by name, which avoids a name
            ''' lookup on every access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass types this column as Short and forbids nulls, so a row without a page flag
            ''' is rejected when it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrintPageFlagColumn() As DataColumn
                Get
                    Return Me.columnPrintPageFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Required and limited to 20 characters by InitClass. Together with FundName and
            ''' PrintPageFlag, it is one of the three columns that refuse DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' This column and the nine decimal columns after it are marked ReadOnly in InitClass.
            ''' Once a row is in the table, assigning to them through the row throws
            ''' ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdditionalCashColumn() As DataColumn
                Get
                    Return Me.columnAdditionalCash
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActualBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnActualBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnEffectiveBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClosingBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnClosingBankBalance
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalPlacementColumn() As DataColumn
                Get
                    Return Me.columnTotalPlacement
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(false) hides it from designer property grids.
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
            ''' Casts the row at the given position. The cast cannot fail because NewRowFromBuilder
            ''' only produces this row type. An index outside 0 to Count-1 raises the Rows indexer's
            ''' exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RptRCCashFlowDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RptRCCashFlowDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging before a change is applied to a row, with the DataRowAction
            ''' that describes it (for example Add during Rows.Add).
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowChanging As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowChanged As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowDeleting As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowDeleted As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made by this table's NewRow or Newsp_RptRCCashFlowDetailsRow.
            ''' Rows.Add rejects a row that already belongs to a table and runs the column
            ''' constraints, so a null FundName, PrintPageFlag or qCPCode fails here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it, so the caller does not
            ''' need separate NewRow and Add steps.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RptRCCashFlowDetailsRow( _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal PrintPageFlag As Short,  _
                        ByVal qCPCode As String,  _
                        ByVal AdditionalCash As Decimal,  _
                        ByVal CapitalInOut As Decimal,  _
                        ByVal ActualBankBalance As Decimal,  _
                        ByVal GLBankBalance As Decimal,  _
                        ByVal EffectiveBankBalance As Decimal,  _
                        ByVal Inflow As Decimal,  _
                        ByVal Outflow As Decimal,  _
                        ByVal CashAvailable As Decimal,  _
                        ByVal ClosingBankBalance As Decimal,  _
                        ByVal TotalPlacement As Decimal) As sp_RptRCCashFlowDetailsRow
                Dim rowsp_RptRCCashFlowDetailsRow As sp_RptRCCashFlowDetailsRow = CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
                ' The array positions must follow the column order created in InitClass: index 0
                ' is qFundCode, index 2 is PrintPageFlag and index 13 is TotalPlacement.
                ' Reordering either list would put values into the wrong columns, and a value that
                ' cannot convert to its column's type raises an exception.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, PrintPageFlag, qCPCode, AdditionalCash, CapitalInOut, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, ClosingBankBalance, TotalPlacement}
                rowsp_RptRCCashFlowDetailsRow.ItemArray = columnValuesArray
                ' Adding the row raises the typed Changing and Changed events with the Add action
                ' and enforces the MaxLength and AllowDBNull rules set in InitClass.
                Me.Rows.Add(rowsp_RptRCCashFlowDetailsRow)
                Return rowsp_RptRCCashFlowDetailsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies only the structure, not the rows, and builds the new instance
            ''' through CreateInstance. InitVars then makes the clone's fields refer to the clone's
            ''' own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_RptRCCashFlowDetailsDataTable = CType(MyBase.Clone,sp_RptRCCashFlowDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed class instead of a plain
            ''' DataTable. This is why the CType in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_RptRCCashFlowDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its name string. A name that no longer matches a column
            ''' yields Nothing, and its accessor then returns Nothing. These names must stay
            ''' identical to the ones used in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the columns in a fixed order, and that order sets the ItemArray positions
            ''' used by Addsp_RptRCCashFlowDetailsRow. MappingType.Element writes each column as a
            ''' child element when the table is written as XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnPrintPageFlag = New DataColumn("PrintPageFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrintPageFlag)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnAdditionalCash = New DataColumn("AdditionalCash", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalCash)
                Me.columnCapitalInOut = New DataColumn("CapitalInOut", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                Me.columnActualBankBalance = New DataColumn("ActualBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActualBankBalance)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnEffectiveBankBalance = New DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveBankBalance)
                Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnCashAvailable = New DataColumn("CashAvailable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnClosingBankBalance = New DataColumn("ClosingBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClosingBankBalance)
                Me.columnTotalPlacement = New DataColumn("TotalPlacement", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPlacement)
                ' A qFundCode longer than 15 characters is rejected when it is assigned. This
                ' column has no AllowDBNull setting, so it keeps the default and may hold DBNull.
                Me.columnqFundCode.MaxLength = 15
                ' FundName, PrintPageFlag and qCPCode refuse DBNull, so a row missing any of them
                ' cannot be added.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnPrintPageFlag.AllowDBNull = false
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' All ten decimal figures become ReadOnly. Their values are meant to arrive with
                ' the row (through Addsp_RptRCCashFlowDetailsRow or a load) rather than by later
                ' edits.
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
            ''' Returns a detached typed row that has every column's default. It joins the table
            ''' only when it is passed to Addsp_RptRCCashFlowDetailsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RptRCCashFlowDetailsRow() As sp_RptRCCashFlowDetailsRow
                Return CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this method, and that is what makes every row of this table an
            ''' sp_RptRCCashFlowDetailsRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RptRCCashFlowDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base DataTable, which uses it when it builds arrays of
            ''' rows, for example the results of Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_RptRCCashFlowDetailsRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first, so untyped RowChanged subscribers are notified before
            ''' the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is checked first, so the typed event
                ' arguments are built only when someone is listening.
                If (Not (Me.sp_RptRCCashFlowDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowChanged(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is committed to the row, so a handler that throws can stop
            ''' the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowChanging(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked Deleted. The row object in the event is still
            ''' available, but its current values can no longer be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowDeleted(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before Delete marks the row, so handlers can still read its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RptRCCashFlowDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RptRCCashFlowDetailsRowDeleting(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row outright instead of marking it Deleted, so nothing records the
            ''' removal for a later save. Call Delete on the row to keep that record.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type used when the table is serialized on its own. The type is a
            ''' sequence of an inline schema section followed by a diffgram section, plus two
            ''' attributes whose fixed values are the dataset namespace and this table's type name.
            ''' The method also makes sure the dataset's own schema is in the caller's schema set
            ''' exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A new dataset is created only to read its Namespace and its serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first item stands for the inline XML Schema section.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as "unbounded" for MaxOccurs. Combined with MinOccurs 0,
                ' the inline schema section may be absent or repeated.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the content only when a declaration for it can be found
                ' and otherwise accepts it unchecked.
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram section is required. MaxOccurs is left at its default of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RptRCCashFlowDetailsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace is already present, so each such schema
                ' is compared with the dataset schema by its serialized bytes before anything is
                ' added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is
                        ' rewritten into s2 after SetLength(0) clears the previous candidate's
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal lengths go on to the byte comparison. For example, a
                            ' 1200-byte dataset schema and a 1180-byte candidate skip straight to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass, moving through both
                                ' streams in step, and stops at the end of s1 or at the first pair
                                ' of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as the
                                ' same schema and the type is returned without adding a second
                                ' copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace or when no candidate matched,
                ' so the dataset schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetMaxPrintPageFlagDataTable
            Inherits TypedTableBase(Of sp_GetMaxPrintPageFlagRow)
            
            ''' <summary>
            ''' Holds the DataColumn for MaxPrintPage, the only column field declared in this table
            ''' class.
            ''' </summary>
            Private columnMaxPrintPage As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass so that the table carries its name while its
            ''' columns are built. That name is the key used for the table in the dataset and in
            ''' XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetMaxPrintPageFlag"
                ' BeginInit and EndInit bracket the column setup, so the DataTable defers its
                ' initialization work until EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
