' Defines a strongly typed DataTable, nested in the DsProGenUp DataSet, whose rows hold fund
' pricing figures such as codes, valuation dates, prices, NAV, check totals, class type, base fund
' values, total units and percentage price change. InitClass builds the 25 columns in a fixed
' order and stores each one in a field. InitVars rebinds those fields by column name on a table
' whose columns already exist, as Clone needs. The typed column properties and the row-adding
' overloads all work through those fields and that column order. Row change and delete
' notifications are re-raised as typed events that carry the typed row.
Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Inherits TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
        
        ''' <summary>
        ''' Each column property returns the field cached by InitClass or InitVars, which is the
        ''' same DataColumn object held in Columns, so callers can index rows by column without a
        ''' name lookup.
        ''' </summary>
        Public ReadOnly Property CheckZeroColumn() As DataColumn
            Get
                Return Me.columnCheckZero
            End Get
        End Property
        
        Public ReadOnly Property CheckBFTBColumn() As DataColumn
            Get
                Return Me.columnCheckBFTB
            End Get
        End Property
        
        Public ReadOnly Property CheckBSColumn() As DataColumn
            Get
                Return Me.columnCheckBS
            End Get
        End Property
        
        Public ReadOnly Property CheckTBColumn() As DataColumn
            Get
                Return Me.columnCheckTB
            End Get
        End Property
        
        Public ReadOnly Property CheckValColumn() As DataColumn
            Get
                Return Me.columnCheckVal
            End Get
        End Property
        
        Public ReadOnly Property CheckZeroAllColumn() As DataColumn
            Get
                Return Me.columnCheckZeroAll
            End Get
        End Property
        
        Public ReadOnly Property CloseFlagColumn() As DataColumn
            Get
                Return Me.columnCloseFlag
            End Get
        End Property
        
        Public ReadOnly Property UPMultiClassTypeColumn() As DataColumn
            Get
                Return Me.columnUPMultiClassType
            End Get
        End Property
        
        Public ReadOnly Property BaseFundCodeColumn() As DataColumn
            Get
                Return Me.columnBaseFundCode
            End Get
        End Property
        
        Public ReadOnly Property BaseCurNAVColumn() As DataColumn
            Get
                Return Me.columnBaseCurNAV
            End Get
        End Property
        
        Public ReadOnly Property TotalUnitsColumn() As DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
        Public ReadOnly Property PriceChgInPercColumn() As DataColumn
            Get
                Return Me.columnPriceChgInPerc
            End Get
        End Property
        
        ''' <summary>
        ''' Forwards to Rows.Count, so it counts rows in every row state, including rows marked
        ''' Deleted that have not yet been accepted. The attribute keeps the property out of
        ''' designer property grids.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and goes straight to Rows, so an out-of-range index throws
        ''' there. The cast holds because NewRowFromBuilder makes every row this table creates a
        ''' typed row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnSelectMultiClassUPRow
            Get
                Return CType(Me.Rows(index),pBoAAAUPricingTrnSelectMultiClassUPRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewpBoAAAUPricingTrnSelectMultiClassUPRow
        ''' and must still be detached. Rows.Add throws if the row belongs to another table or is
        ''' already in this one.
        ''' </summary>
        Public Overloads Sub AddpBoAAAUPricingTrnSelectMultiClassUPRow(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameters follow the column order built in InitClass one for one, because they are
        ''' copied into the row by position and not by name.
        ''' </summary>
        Public Overloads Function AddpBoAAAUPricingTrnSelectMultiClassUPRow( _
                    ByVal qFundCode As String,  _
                    ByVal FundName As String,  _
                    ByVal UTFlag As Short,  _
                    ByVal FundCycle As Integer,  _
                    ByVal qValDate As Date,  _
                    ByVal LastValDate As Date,  _
                    ByVal Frequency As Integer,  _
                    ByVal qFundCode1 As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal BuyPrice As Decimal,  _
                    ByVal PriceChange As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal UnitRatio As Double,  _
                    ByVal CheckZero As Decimal,  _
                    ByVal CheckBFTB As Decimal,  _
                    ByVal CheckBS As Decimal,  _
                    ByVal CheckTB As Decimal,  _
                    ByVal CheckVal As Integer,  _
                    ByVal CheckZeroAll As Decimal,  _
                    ByVal CloseFlag As String,  _
                    ByVal UPMultiClassType As Short,  _
                    ByVal BaseFundCode As String,  _
                    ByVal BaseCurNAV As Decimal,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal PriceChgInPerc As Decimal) As pBoAAAUPricingTrnSelectMultiClassUPRow
            Dim rowpBoAAAUPricingTrnSelectMultiClassUPRow As pBoAAAUPricingTrnSelectMultiClassUPRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectMultiClassUPRow)
            ' Position in this array is the column ordinal. For example, CheckVal is the 18th
            ' value, so it lands in ordinal 17, the Integer column created for CheckVal. Swapping
            ' two arguments of the same type would store each value in the other's column with no
            ' error.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, UTFlag, FundCycle, qValDate, LastValDate, Frequency, qFundCode1, qCurrencyCode, BuyPrice, PriceChange, NAV, UnitRatio, CheckZero, CheckBFTB, CheckBS, CheckTB, CheckVal, CheckZeroAll, CloseFlag, UPMultiClassType, BaseFundCode, BaseCurNAV, TotalUnits, PriceChgInPerc}
            ' The values are written while the row is still detached. Every column is ReadOnly,
            ' and that blocks changes only once the row is in the table, so reversing this step
            ' and the Add would make the assignment throw.
            rowpBoAAAUPricingTrnSelectMultiClassUPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpBoAAAUPricingTrnSelectMultiClassUPRow)
            Return rowpBoAAAUPricingTrnSelectMultiClassUPRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies only the schema, using CreateInstance to make the new table. The
        ''' clone's cached column fields are not filled by that copy, so InitVars must run or every
        ''' column property on the clone would return Nothing.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As pBoAAAUPricingTrnSelectMultiClassUPDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectMultiClassUPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning this typed table from CreateInstance is what lets the cast of MyBase.Clone
        ''' succeed instead of failing on a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New pBoAAAUPricingTrnSelectMultiClassUPDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by the exact name used in InitClass. The string indexer of
        ''' DataColumnCollection returns Nothing for a missing name, so a renamed column would leave
        ''' its field Nothing here without an error.
        ''' </summary>
        Friend Sub InitVars()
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
        ''' Creates the columns and adds them in the order that both
        ''' AddpBoAAAUPricingTrnSelectMultiClassUPRow overloads rely on. Inserting or reordering a
        ''' column here shifts every later ordinal, and the positional value array must change to
        ''' match.
        ''' </summary>
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnFundCycle = New DataColumn("FundCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCycle)
            Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnLastValDate = New DataColumn("LastValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValDate)
            Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnqFundCode1 = New DataColumn("qFundCode1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode1)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnPriceChange = New DataColumn("PriceChange", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChange)
            Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnUnitRatio = New DataColumn("UnitRatio", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRatio)
            Me.columnCheckZero = New DataColumn("CheckZero", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZero)
            Me.columnCheckBFTB = New DataColumn("CheckBFTB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBFTB)
            Me.columnCheckBS = New DataColumn("CheckBS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBS)
            Me.columnCheckTB = New DataColumn("CheckTB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTB)
            Me.columnCheckVal = New DataColumn("CheckVal", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckVal)
            Me.columnCheckZeroAll = New DataColumn("CheckZeroAll", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckZeroAll)
            Me.columnCloseFlag = New DataColumn("CloseFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseFlag)
            Me.columnUPMultiClassType = New DataColumn("UPMultiClassType", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPMultiClassType)
            Me.columnBaseFundCode = New DataColumn("BaseFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseFundCode)
            Me.columnBaseCurNAV = New DataColumn("BaseCurNAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCurNAV)
            Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnPriceChgInPerc = New DataColumn("PriceChgInPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChgInPerc)
            ' All 25 columns are ReadOnly, so rows take their values only at creation and any
            ' later write throws. MaxLength limits the string columns; for example, qCurrencyCode
            ' accepts a value of 3 characters, and a 4-character value is rejected when it is
            ' assigned.
            Me.columnqFundCode.ReadOnly = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.ReadOnly = true
            Me.columnFundName.MaxLength = 350
            Me.columnUTFlag.ReadOnly = true
            Me.columnFundCycle.ReadOnly = true
            Me.columnqValDate.ReadOnly = true
            Me.columnLastValDate.ReadOnly = true
            Me.columnFrequency.ReadOnly = true
            Me.columnqFundCode1.ReadOnly = true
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
        ''' NewRow goes through NewRowFromBuilder, so the result is already a typed row. It stays
        ''' detached and holds column defaults until it is filled and added.
        ''' </summary>
        Public Function NewpBoAAAUPricingTrnSelectMultiClassUPRow() As pBoAAAUPricingTrnSelectMultiClassUPRow
            Return CType(Me.NewRow,pBoAAAUPricingTrnSelectMultiClassUPRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for each new row, and that is why every row in Rows can be
        ''' cast to the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pBoAAAUPricingTrnSelectMultiClassUPRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the typed row class, which it uses when it builds row arrays such
        ''' as the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pBoAAAUPricingTrnSelectMultiClassUPRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the plain RowChanged event run before the typed
        ''' event. The typed event carries the same row and action cast to the typed row class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowChanged(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, so a handler of the typed Changing event that throws
        ''' stops the change, just as it would for the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowChanging(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so a handler reading its current
        ''' values will get an exception and has to read the Original version instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowDeleted(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pBoAAAUPricingTrnSelectMultiClassUPRowDeleting(Me, New pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent(CType(e.Row,pBoAAAUPricingTrnSelectMultiClassUPRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, with no Deleted state left for an
        ''' adapter update, unlike calling Delete on the row. It throws if the row is not in this
        ''' table.
        ''' </summary>
        Public Sub RemovepBoAAAUPricingTrnSelectMultiClassUPRow(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
