' Extends a typed DataTable nested in the DsProGenUp DataSet whose rows are
' pBoAAAUPricingTrnSelectMultiClassUPRow, holding 25 columns of fund pricing data: codes, dates,
' prices, NAV values, unit totals and several Check values. InitClass builds every column, stores
' each in a columnX field and sets its constraints. InitVars rebinds those same fields by column
' name, so a cloned table points at its own columns. The property getters, Add, New and Remove
' members all use those fields or the typed row class. The row event overrides raise the table's
' own typed events after the base DataTable events.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
            
            ''' <summary>
            ''' Each ...Column property returns a field filled by InitClass or InitVars, so it gives
            ''' Nothing if read before either has run. CheckZero holds Decimal values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckZeroColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckZero
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached CheckBFTB column, which holds Decimal values and, like every
            ''' column here, is flagged ReadOnly in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckBFTBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckBFTB
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached CheckBS column. Its type is Decimal, and no MaxLength applies
            ''' because MaxLength is set only on String columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckBSColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckBS
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached CheckTB column, a Decimal column with no constraints beyond
            ''' ReadOnly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckTBColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckTB
                End Get
            End Property
            
            ''' <summary>
            ''' CheckVal is the only Check column typed Integer; the others are Decimal. A value
            ''' given to the Add overload must convert to Integer, or the ItemArray assignment
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckVal
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached CheckZeroAll column, which holds Decimal values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckZeroAllColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckZeroAll
                End Get
            End Property
            
            ''' <summary>
            ''' CloseFlag is a String column limited by InitClass to 5 characters. A longer value is
            ''' rejected when it is assigned to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            ''' <summary>
            ''' UPMultiClassType is typed Short, as UTFlag is. Integer values outside the Short
            ''' range cannot be stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMultiClassTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPMultiClassType
                End Get
            End Property
            
            ''' <summary>
            ''' BaseFundCode is a String column capped at 15 characters, the same limit as
            ''' qFundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached BaseCurNAV column, which holds Decimal values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCurNAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCurNAV
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached TotalUnits column, which holds Decimal values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached PriceChgInPerc column, the last of the 25 columns in creation
            ''' order and the last value in the Add overload's array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceChgInPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceChgInPerc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides the property from designer property grids. The count comes
            ''' straight from Rows and includes rows whose state is Deleted but not yet accepted.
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
            ''' Typed indexer over Rows. An index below zero or at least Count throws from the row
            ''' collection, not from this code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnSelectMultiClassUPRow
                Get
                    ' The cast works because NewRowFromBuilder makes every row created by this
                    ' table a pBoAAAUPricingTrnSelectMultiClassUPRow.
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnSelectMultiClassUPRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that already exists, normally one from
            ''' NewpBoAAAUPricingTrnSelectMultiClassUPRow. Adding a row that belongs to another
            ''' table, or one already in this table, throws from Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnSelectMultiClassUPRow(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The 25 parameters follow the column order from
            ''' InitClass, so they must stay in step with it if a column is added, removed or moved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnSelectMultiClassUPRow(ByVal qFundCode As String, ByVal FundName As String, ByVal UTFlag As Short, ByVal FundCycle As Integer, ByVal qValDate As Date, ByVal LastValDate As Date, ByVal Frequency As Integer, ByVal qFundCode1 As String, ByVal qCurrencyCode As String, ByVal BuyPrice As Decimal, ByVal PriceChange As Decimal, ByVal NAV As Decimal, ByVal UnitRatio As Double, ByVal CheckZero As Decimal, ByVal CheckBFTB As Decimal, ByVal CheckBS As Decimal, ByVal CheckTB As Decimal, ByVal CheckVal As Integer, ByVal CheckZeroAll As Decimal, ByVal CloseFlag As String, ByVal UPMultiClassType As Short, ByVal BaseFundCode As String, ByVal BaseCurNAV As Decimal, ByVal TotalUnits As Decimal, ByVal PriceChgInPerc As Decimal) As pBoAAAUPricingTrnSelectMultiClassUPRow
                ' NewRow gives a detached row built with this table's schema. It is not in Rows
                ' until the Add below.
                Dim rowpBoAAAUPricingTrnSelectMultiClassUPRow As pBoAAAUPricingTrnSelectMultiClassUPRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectMultiClassUPRow)
                ' Array positions map to column ordinals. For example, qCurrencyCode is at index 8
                ' and goes to the ninth column, which has MaxLength 3. Putting two values in the
                ' wrong order would store them in the wrong columns, or throw when the types do
                ' not convert.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, UTFlag, FundCycle, qValDate, LastValDate, Frequency, qFundCode1, qCurrencyCode, BuyPrice, PriceChange, NAV, UnitRatio, CheckZero, CheckBFTB, CheckBS, CheckTB, CheckVal, CheckZeroAll, CloseFlag, UPMultiClassType, BaseFundCode, BaseCurNAV, TotalUnits, PriceChgInPerc}
                ' Assigning ItemArray checks each value against its column's type and MaxLength. A
                ' qCurrencyCode of 4 characters, for example, throws here, and the row is never
                ' added.
                rowpBoAAAUPricingTrnSelectMultiClassUPRow.ItemArray = columnValuesArray
                ' Rows.Add fires RowChanging and RowChanged with action Add. The overrides below
                ' turn these into the typed events.
                Me.Rows.Add(rowpBoAAAUPricingTrnSelectMultiClassUPRow)
                Return rowpBoAAAUPricingTrnSelectMultiClassUPRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the data. It creates the new table through
            ''' CreateInstance, so the result is this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pBoAAAUPricingTrnSelectMultiClassUPDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectMultiClassUPDataTable)
                ' The clone gets new DataColumn objects, but its columnX fields were never set
                ' because InitClass did not run for it. Without InitVars, every ...Column property
                ' on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable calls this when it needs a fresh instance, as in Clone. Returning the
                ' derived type keeps the cast in Clone valid.
                Return New pBoAAAUPricingTrnSelectMultiClassUPDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name rather than creating it. Any column name missing from
            ''' Columns leaves its field as Nothing and does not throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names must match those given in InitClass exactly. Renaming a column in one
                ' place but not the other breaks the binding for the clone.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFundCycle = MyBase.Columns("FundCycle")
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnLastValDate = MyBase.Columns("LastValDate")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnqFundCode1 = MyBase.Columns("qFundCode1")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnPriceChange = MyBase.Columns("PriceChange")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnUnitRatio = MyBase.Columns("UnitRatio")
                Me.columnCheckZero = MyBase.Columns("CheckZero")
                Me.columnCheckBFTB = MyBase.Columns("CheckBFTB")
                Me.columnCheckBS = MyBase.Columns("CheckBS")
                Me.columnCheckTB = MyBase.Columns("CheckTB")
                Me.columnCheckVal = MyBase.Columns("CheckVal")
                Me.columnCheckZeroAll = MyBase.Columns("CheckZeroAll")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
                Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
                Me.columnBaseFundCode = MyBase.Columns("BaseFundCode")
                Me.columnBaseCurNAV = MyBase.Columns("BaseCurNAV")
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnPriceChgInPerc = MyBase.Columns("PriceChgInPerc")
            End Sub
            
            ''' <summary>
            ''' Creates and adds all 25 columns in a fixed order, then sets their constraints. That
            ''' order decides the column ordinals the Add overload depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Nothing as the expression makes this a plain stored column rather than a
                ' computed one. MappingType.Element writes it as a child element when the data is
                ' serialized as XML.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCycle = New Global.System.Data.DataColumn("FundCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCycle)
                Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnLastValDate = New Global.System.Data.DataColumn("LastValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValDate)
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnqFundCode1 = New Global.System.Data.DataColumn("qFundCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode1)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnPriceChange = New Global.System.Data.DataColumn("PriceChange", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChange)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                ' UnitRatio is the only Double column. The other numeric money and unit columns
                ' use Decimal, so they keep exact decimal fractions.
                Me.columnUnitRatio = New Global.System.Data.DataColumn("UnitRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitRatio)
                Me.columnCheckZero = New Global.System.Data.DataColumn("CheckZero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckZero)
                Me.columnCheckBFTB = New Global.System.Data.DataColumn("CheckBFTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckBFTB)
                Me.columnCheckBS = New Global.System.Data.DataColumn("CheckBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckBS)
                Me.columnCheckTB = New Global.System.Data.DataColumn("CheckTB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckTB)
                Me.columnCheckVal = New Global.System.Data.DataColumn("CheckVal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckVal)
                Me.columnCheckZeroAll = New Global.System.Data.DataColumn("CheckZeroAll", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckZeroAll)
                Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPMultiClassType)
                Me.columnBaseFundCode = New Global.System.Data.DataColumn("BaseFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseFundCode)
                Me.columnBaseCurNAV = New Global.System.Data.DataColumn("BaseCurNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCurNAV)
                Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnPriceChgInPerc = New Global.System.Data.DataColumn("PriceChgInPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceChgInPerc)
                ' Every column gets ReadOnly, so row values can be supplied when a row is filled
                ' but are not open to ordinary edits afterwards.
                Me.columnqFundCode.ReadOnly = true
                ' MaxLength applies only to the String columns: qFundCode 15, FundName 350,
                ' qFundCode1 18, qCurrencyCode 3, CloseFlag 5 and BaseFundCode 15. An assignment
                ' longer than the limit throws.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.ReadOnly = true
                Me.columnFundName.MaxLength = 350
                Me.columnUTFlag.ReadOnly = true
                Me.columnFundCycle.ReadOnly = true
                Me.columnqValDate.ReadOnly = true
                Me.columnLastValDate.ReadOnly = true
                Me.columnFrequency.ReadOnly = true
                Me.columnqFundCode1.ReadOnly = true
                ' qFundCode1 allows 18 characters, three more than qFundCode, so the two code
                ' columns do not share one length limit.
                Me.columnqFundCode1.MaxLength = 18
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnBuyPrice.ReadOnly = true
                Me.columnPriceChange.ReadOnly = true
                Me.columnNAV.ReadOnly = true
                Me.columnUnitRatio.ReadOnly = true
                Me.columnCheckZero.ReadOnly = true
                Me.columnCheckBFTB.ReadOnly = true
                Me.columnCheckBS.ReadOnly = true
                Me.columnCheckTB.ReadOnly = true
                Me.columnCheckVal.ReadOnly = true
                Me.columnCheckZeroAll.ReadOnly = true
                Me.columnCloseFlag.ReadOnly = true
                Me.columnCloseFlag.MaxLength = 5
                Me.columnUPMultiClassType.ReadOnly = true
                Me.columnBaseFundCode.ReadOnly = true
                Me.columnBaseFundCode.MaxLength = 15
                Me.columnBaseCurNAV.ReadOnly = true
                Me.columnTotalUnits.ReadOnly = true
                Me.columnPriceChgInPerc.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a new detached typed row with this table's columns. Set its values and then
            ''' pass it to the first Add overload; until then it is not in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAUPricingTrnSelectMultiClassUPRow() As pBoAAAUPricingTrnSelectMultiClassUPRow
                Return CType(Me.NewRow,pBoAAAUPricingTrnSelectMultiClassUPRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it makes a row. Returning the typed row here makes
            ''' every cast from DataRow to pBoAAAUPricingTrnSelectMultiClassUPRow in this class
            ''' valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoAAAUPricingTrnSelectMultiClassUPRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds. This must agree with the type made in
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAAUPricingTrnSelectMultiClassUPRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event. e.Action is passed through unchanged, so handlers can tell Add, Change,
            ''' Commit and other actions apart.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowChanged(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied. An exception thrown by a handler of either the
            ''' base or the typed event stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowChanging(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The row passed on is already marked Deleted, so reading its current values in a
            ''' handler throws. Only its original version can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowDeleted(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowDeleting(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table rather than only marking it Deleted. A later data
            ''' adapter update therefore sees no pending delete for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAUPricingTrnSelectMultiClassUPRow(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow)
                ' A row not in this table makes Rows.Remove throw. The deleting and deleted events
                ' above still fire during the removal.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
