' Holds a typed in-memory table of records keyed jointly by a fund code and a value date, where
' all 34 columns refuse nulls and the two text columns have length caps. InitClass builds the
' columns, the composite primary key and the null and length rules. InitVars later rebinds the
' column fields by name, which Clone needs because the copy has its own column objects. Rows come
' from NewRow, which NewRowFromBuilder turns into the typed row class, and base row events are
' passed on as typed events. GetTypedTableSchema describes the table for XML serialization and
' adds the dataset schema to the caller's schema set unless its comparison finds a matching copy
' there; the second table class in this part declares four typed change events.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' Returns the column object rather than a value, so callers can use it for
            ''' column-level work such as reading its MaxLength of 20 or indexing a row by column.
            ''' The field behind it is set in InitClass and re-pointed in InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in the Rows collection, and that includes rows marked Deleted
            ''' until changes are accepted, so it can exceed the number of live records. It is
            ''' hidden from designer property grids.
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
            ''' Indexes by position in the Rows collection, not by key; an index outside 0 to Count
            ''' - 1 throws. Use FindByqFundCodeValueDate to look a record up by fund code and date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexNavTwrrHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexNavTwrrHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handler runs, before a change is committed;
            ''' the argument carries the typed row and the DataRowAction, for example Add when
            ''' AddLorvoVexNavTwrrHstRow inserts a row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanging As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once a change has been applied, so handlers see the row's
            ''' new values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanged As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is deleted, while it still holds its
            ''' values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleting As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the deletion, when the row no longer offers current
            ''' values to read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleted As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, normally from NewLorvoVexNavTwrrHstRow.
            ''' Rows.Add applies the primary key and non-null rules here, so a row whose qFundCode
            ''' and ValueDate pair already exists, or with any column left null, raises an exception
            ''' and is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The 34 parameters are positional and must stay in
            ''' the same order as the columns created in InitClass, because they are copied through
            ''' ItemArray rather than by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexNavTwrrHstRow( _
                        ByVal qFundCode As String,  _
                        ByVal ValueDate As Date,  _
                        ByVal LastValueDate As Date,  _
                        ByVal NAV As Decimal,  _
                        ByVal Cost As Decimal,  _
                        ByVal AccMV As Decimal,  _
                        ByVal Capital As Decimal,  _
                        ByVal IncomeWDL As Decimal,  _
                        ByVal LVNAV As Decimal,  _
                        ByVal LVCapital As Decimal,  _
                        ByVal TWRR As Double,  _
                        ByVal NetTWRR As Double,  _
                        ByVal TWRRPrice As Double,  _
                        ByVal Expenses As Decimal,  _
                        ByVal ImpExp As Decimal,  _
                        ByVal EAV As Decimal,  _
                        ByVal EVG As Decimal,  _
                        ByVal EAVLst As Decimal,  _
                        ByVal EAVTWRRPrice As Double,  _
                        ByVal BAV As Decimal,  _
                        ByVal BVG As Decimal,  _
                        ByVal BAVLst As Decimal,  _
                        ByVal BAVTWRRPrice As Double,  _
                        ByVal CAV As Decimal,  _
                        ByVal CVG As Decimal,  _
                        ByVal CAVLst As Decimal,  _
                        ByVal CAVTWRRPrice As Double,  _
                        ByVal DAV As Decimal,  _
                        ByVal DVG As Decimal,  _
                        ByVal DAVLst As Decimal,  _
                        ByVal DAVTWRRPrice As Double,  _
                        ByVal NetTWRRPrice As Double,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexNavTwrrHstRow
                ' NewRow gives a detached typed row whose columns start as DBNull; nothing is in
                ' the table yet, so a failure below leaves the table unchanged.
                Dim rowLorvoVexNavTwrrHstRow As LorvoVexNavTwrrHstRow = CType(Me.NewRow,LorvoVexNavTwrrHstRow)
                ' The array is in column order: index 0 is qFundCode, 1 is ValueDate, 2 is
                ' LastValueDate, and so on up to 33, KeyInBy. Swapping two Decimal arguments still
                ' compiles and stores each value in the other's column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, ValueDate, LastValueDate, NAV, Cost, AccMV, Capital, IncomeWDL, LVNAV, LVCapital, TWRR, NetTWRR, TWRRPrice, Expenses, ImpExp, EAV, EVG, EAVLst, EAVTWRRPrice, BAV, BVG, BAVLst, BAVTWRRPrice, CAV, CVG, CAVLst, CAVTWRRPrice, DAV, DVG, DAVLst, DAVTWRRPrice, NetTWRRPrice, KeyInDate, KeyInBy}
                ' Assigning ItemArray sets every column in one step, converting each boxed value
                ' to the column type set in InitClass; a value that cannot convert makes this
                ' assignment throw.
                rowLorvoVexNavTwrrHstRow.ItemArray = columnValuesArray
                ' Adding checks the composite key: if a row for code X and date D already exists,
                ' a second call with X and D throws a ConstraintException, while X with any other
                ' date is accepted.
                Me.Rows.Add(rowLorvoVexNavTwrrHstRow)
                ' The returned row is the one now stored in the table, so later edits to it change
                ' the record and raise the change events.
                Return rowLorvoVexNavTwrrHstRow
            End Function
            
            ''' <summary>
            ''' Looks up through the primary key that InitClass sets on qFundCode and ValueDate.
            ''' ValueDate is matched exactly, including any time-of-day part, and Nothing comes back
            ''' when no row matches, so callers must check the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeValueDate(ByVal qFundCode As String, ByVal ValueDate As Date) As LorvoVexNavTwrrHstRow
                ' The key values must be listed as qFundCode and then ValueDate, the same order as
                ' the key's columns.
                Return CType(Me.Rows.Find(New Object() {qFundCode, ValueDate}),LorvoVexNavTwrrHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, not its rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, so the result is this typed
                ' class and the cast holds.
                Dim cln As LorvoVexNavTwrrHstDataTable = CType(MyBase.Clone,LorvoVexNavTwrrHstDataTable)
                ' The copy has its own column objects, so the column fields are re-pointed at
                ' them; otherwise they could refer to columns that are not in the copy's Columns
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base table whenever it needs a fresh instance of this type, as in
            ''' Clone, so copies keep the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexNavTwrrHstDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads each column field from the Columns collection by name; a renamed or absent
            ''' column leaves its field as Nothing, so these names must match those used in
            ''' InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by name works on any table whose columns carry these names, whatever
                ' order they were added in.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnLastValueDate = MyBase.Columns("LastValueDate")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnAccMV = MyBase.Columns("AccMV")
                Me.columnCapital = MyBase.Columns("Capital")
                Me.columnIncomeWDL = MyBase.Columns("IncomeWDL")
                Me.columnLVNAV = MyBase.Columns("LVNAV")
                Me.columnLVCapital = MyBase.Columns("LVCapital")
                Me.columnTWRR = MyBase.Columns("TWRR")
                Me.columnNetTWRR = MyBase.Columns("NetTWRR")
                Me.columnTWRRPrice = MyBase.Columns("TWRRPrice")
                Me.columnExpenses = MyBase.Columns("Expenses")
                Me.columnImpExp = MyBase.Columns("ImpExp")
                Me.columnEAV = MyBase.Columns("EAV")
                Me.columnEVG = MyBase.Columns("EVG")
                Me.columnEAVLst = MyBase.Columns("EAVLst")
                Me.columnEAVTWRRPrice = MyBase.Columns("EAVTWRRPrice")
                Me.columnBAV = MyBase.Columns("BAV")
                Me.columnBVG = MyBase.Columns("BVG")
                Me.columnBAVLst = MyBase.Columns("BAVLst")
                Me.columnBAVTWRRPrice = MyBase.Columns("BAVTWRRPrice")
                Me.columnCAV = MyBase.Columns("CAV")
                Me.columnCVG = MyBase.Columns("CVG")
                Me.columnCAVLst = MyBase.Columns("CAVLst")
                Me.columnCAVTWRRPrice = MyBase.Columns("CAVTWRRPrice")
                Me.columnDAV = MyBase.Columns("DAV")
                Me.columnDVG = MyBase.Columns("DVG")
                Me.columnDAVLst = MyBase.Columns("DAVLst")
                Me.columnDAVTWRRPrice = MyBase.Columns("DAVTWRRPrice")
                Me.columnNetTWRRPrice = MyBase.Columns("NetTWRRPrice")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the 34 columns in the order that AddLorvoVexNavTwrrHstRow and ItemArray depend
            ''' on, then applies the key, null and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is added right after it is created, which fixes its ordinal:
                ' qFundCode is 0 and KeyInBy is 33, the positions AddLorvoVexNavTwrrHstRow fills.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValueDate)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnAccMV = New Global.System.Data.DataColumn("AccMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccMV)
                Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapital)
                Me.columnIncomeWDL = New Global.System.Data.DataColumn("IncomeWDL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncomeWDL)
                Me.columnLVNAV = New Global.System.Data.DataColumn("LVNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLVNAV)
                Me.columnLVCapital = New Global.System.Data.DataColumn("LVCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLVCapital)
                ' TWRR and the price columns named with TWRR are Double while most other figures
                ' are Decimal, so values stored in them follow Double rounding.
                Me.columnTWRR = New Global.System.Data.DataColumn("TWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRR)
                Me.columnNetTWRR = New Global.System.Data.DataColumn("NetTWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetTWRR)
                Me.columnTWRRPrice = New Global.System.Data.DataColumn("TWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRRPrice)
                Me.columnExpenses = New Global.System.Data.DataColumn("Expenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpenses)
                Me.columnImpExp = New Global.System.Data.DataColumn("ImpExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImpExp)
                Me.columnEAV = New Global.System.Data.DataColumn("EAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAV)
                Me.columnEVG = New Global.System.Data.DataColumn("EVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEVG)
                Me.columnEAVLst = New Global.System.Data.DataColumn("EAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAVLst)
                Me.columnEAVTWRRPrice = New Global.System.Data.DataColumn("EAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAVTWRRPrice)
                Me.columnBAV = New Global.System.Data.DataColumn("BAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAV)
                Me.columnBVG = New Global.System.Data.DataColumn("BVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBVG)
                Me.columnBAVLst = New Global.System.Data.DataColumn("BAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAVLst)
                Me.columnBAVTWRRPrice = New Global.System.Data.DataColumn("BAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAVTWRRPrice)
                Me.columnCAV = New Global.System.Data.DataColumn("CAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAV)
                Me.columnCVG = New Global.System.Data.DataColumn("CVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCVG)
                Me.columnCAVLst = New Global.System.Data.DataColumn("CAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAVLst)
                Me.columnCAVTWRRPrice = New Global.System.Data.DataColumn("CAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAVTWRRPrice)
                Me.columnDAV = New Global.System.Data.DataColumn("DAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAV)
                Me.columnDVG = New Global.System.Data.DataColumn("DVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDVG)
                Me.columnDAVLst = New Global.System.Data.DataColumn("DAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAVLst)
                Me.columnDAVTWRRPrice = New Global.System.Data.DataColumn("DAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAVTWRRPrice)
                Me.columnNetTWRRPrice = New Global.System.Data.DataColumn("NetTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetTWRRPrice)
                ' KeyInDate and KeyInBy close the column list and take part in no key.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument true makes this unique constraint the table's primary key,
                ' which Rows.Find relies on. Uniqueness is over the pair, so one fund code may
                ' appear once per value date.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnValueDate}, true))
                ' Key columns must be non-null, since a primary key cannot hold nulls.
                Me.columnqFundCode.AllowDBNull = false
                ' A qFundCode longer than 15 characters is rejected; exactly 15 is accepted.
                Me.columnqFundCode.MaxLength = 15
                Me.columnValueDate.AllowDBNull = false
                ' Every remaining column also refuses nulls. Because new rows start as DBNull, a
                ' row added without a value in each of the 34 columns fails in Rows.Add.
                Me.columnLastValueDate.AllowDBNull = false
                Me.columnNAV.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnAccMV.AllowDBNull = false
                Me.columnCapital.AllowDBNull = false
                Me.columnIncomeWDL.AllowDBNull = false
                Me.columnLVNAV.AllowDBNull = false
                Me.columnLVCapital.AllowDBNull = false
                Me.columnTWRR.AllowDBNull = false
                Me.columnNetTWRR.AllowDBNull = false
                Me.columnTWRRPrice.AllowDBNull = false
                Me.columnExpenses.AllowDBNull = false
                Me.columnImpExp.AllowDBNull = false
                Me.columnEAV.AllowDBNull = false
                Me.columnEVG.AllowDBNull = false
                Me.columnEAVLst.AllowDBNull = false
                Me.columnEAVTWRRPrice.AllowDBNull = false
                Me.columnBAV.AllowDBNull = false
                Me.columnBVG.AllowDBNull = false
                Me.columnBAVLst.AllowDBNull = false
                Me.columnBAVTWRRPrice.AllowDBNull = false
                Me.columnCAV.AllowDBNull = false
                Me.columnCVG.AllowDBNull = false
                Me.columnCAVLst.AllowDBNull = false
                Me.columnCAVTWRRPrice.AllowDBNull = false
                Me.columnDAV.AllowDBNull = false
                Me.columnDVG.AllowDBNull = false
                Me.columnDAVLst.AllowDBNull = false
                Me.columnDAVTWRRPrice.AllowDBNull = false
                Me.columnNetTWRRPrice.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy holds at most 20 characters.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Fill all 34 columns of the returned row, then pass it to AddLorvoVexNavTwrrHstRow;
            ''' any column left unset makes that add fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexNavTwrrHstRow() As LorvoVexNavTwrrHstRow
                ' The new row is detached. It counts toward Count and can be found by key only
                ' after AddLorvoVexNavTwrrHstRow.
                Return CType(Me.NewRow,LorvoVexNavTwrrHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow produce LorvoVexNavTwrrHstRow instances. The CType casts in this class
                ' rely on it.
                Return New LorvoVexNavTwrrHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example to create typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexNavTwrrHstRow)
            End Function
            
            ''' <summary>
            ''' Runs the base first, so handlers of the base RowChanged event run before handlers of
            ''' the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event carries the same row and action as the base event; with no
                ' subscribers, RaiseEvent does nothing.
                RaiseEvent LorvoVexNavTwrrHstRowChanged(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs while a change is pending; an exception thrown by a typed handler propagates
            ''' out of the operation that caused the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent LorvoVexNavTwrrHstRowChanging(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a deletion, forwarding the same row and action as the base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexNavTwrrHstRowDeleted(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a deletion; as with changes, a handler exception propagates out of the
            ''' delete call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexNavTwrrHstRowDeleting(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' a data adapter will not see it as a pending delete; the row's Delete method keeps
            ''' that information.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XmlSerializer the schema type for this table: any XML Schema elements plus one
            ''' required diffgram element, with fixed attributes naming the dataset namespace and
            ''' the table class. It also puts the dataset's whole schema into xs when no matching
            ''' copy is found there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is made here to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Allows zero or more elements from the XML Schema namespace, processed laxly, so
                ' an inline schema may appear before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must occur once; MaxOccurs stays at its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tie the serialized data to this dataset's namespace and
                ' to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexNavTwrrHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable gives the dataset's full schema, which is compared with
                ' the schemas in xs or added to it below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas in the same target namespace, each one is compared
                ' by serialized bytes before any add, so that a matching copy is not added a
                ' second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this schema's bytes, written once; s2 is reused for each candidate
                    ' schema.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 keeps bytes from the previous candidate from lingering
                            ' into this comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of equal serialized length are compared byte by
                            ' byte; a length difference rules out a match at once.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing so reading starts at the
                                ' first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step, stopping at the end of s1 or at the
                                ' first pair that differs. Two 500-byte schemas that differ at
                                ' byte index 10 stop with s1.Position at 11, so the check below
                                ' fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding the dataset schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate passed the
                ' comparison; the dataset schema is added so xs holds it alongside the returned
                ' type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
            
            ''' <summary>
            ''' With the Changed, Deleting and Deleted events below, this gives subscribers to the
            ''' second table the same four change points as the first table, through its named typed
            ''' handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanging As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanged As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleting As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleted As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
