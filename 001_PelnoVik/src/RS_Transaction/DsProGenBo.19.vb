' Holds a typed in-memory table of history rows for a fund and value date, with 34 non-null
' columns and a unique key on qFundCode plus ValueDate, along with the row events of a second
' typed table. InitClass creates the columns in a fixed order and sets the constraints. InitVars
' rebinds the column fields by name, and Clone calls it on its copy. Rows enter through
' AddLorvoVexNavTwrrHstRow, are found by key through FindByqFundCodeValueDate, and every change or
' delete is passed on as a typed event. GetTypedTableSchema supplies the XML schema type used when
' the table is serialized, and adds the dataset schema to the set only if no byte-identical copy
' is already there.
Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' First part of the table's primary key: a non-null string column that InitClass
            ''' limits to 15 characters.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Second part of the primary key, so one fund code can have many rows as long as each
            ''' has a different ValueDate.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' A non-null Date like ValueDate, but it is not part of any constraint, so the table
            ''' does not check how it relates to ValueDate.
            ''' </summary>
            Private columnLastValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' NAV through LVCapital are Decimal columns, and like every column here they reject
            ''' DBNull.
            ''' </summary>
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnAccMV As Global.System.Data.DataColumn
            
            Private columnCapital As Global.System.Data.DataColumn
            
            Private columnIncomeWDL As Global.System.Data.DataColumn
            
            Private columnLVNAV As Global.System.Data.DataColumn
            
            Private columnLVCapital As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TWRR, NetTWRR, TWRRPrice and every column ending in TWRRPrice are Double while the
            ''' amount columns around them are Decimal, so arithmetic in Visual Basic that mixes the
            ''' two yields Double rather than Decimal.
            ''' </summary>
            Private columnTWRR As Global.System.Data.DataColumn
            
            Private columnNetTWRR As Global.System.Data.DataColumn
            
            Private columnTWRRPrice As Global.System.Data.DataColumn
            
            Private columnExpenses As Global.System.Data.DataColumn
            
            Private columnImpExp As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' EAV, EVG, EAVLst and EAVTWRRPrice form a group of four that repeats with the
            ''' prefixes B, C and D, with the same types in the same order: three Decimal columns
            ''' and then one Double.
            ''' </summary>
            Private columnEAV As Global.System.Data.DataColumn
            
            Private columnEVG As Global.System.Data.DataColumn
            
            Private columnEAVLst As Global.System.Data.DataColumn
            
            Private columnEAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnBAV As Global.System.Data.DataColumn
            
            Private columnBVG As Global.System.Data.DataColumn
            
            Private columnBAVLst As Global.System.Data.DataColumn
            
            Private columnBAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnCAV As Global.System.Data.DataColumn
            
            Private columnCVG As Global.System.Data.DataColumn
            
            Private columnCAVLst As Global.System.Data.DataColumn
            
            Private columnCAVTWRRPrice As Global.System.Data.DataColumn
            
            Private columnDAV As Global.System.Data.DataColumn
            
            Private columnDVG As Global.System.Data.DataColumn
            
            Private columnDAVLst As Global.System.Data.DataColumn
            
            Private columnDAVTWRRPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' NetTWRRPrice comes after the D group and not next to NetTWRR, and positional code
            ''' such as the ItemArray in AddLorvoVexNavTwrrHstRow depends on this exact placement.
            ''' </summary>
            Private columnNetTWRRPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy close the column list; both are non-null, and InitClass limits
            ''' KeyInBy to 20 characters.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Returns the cached field, which stays Nothing until InitClass or InitVars has
            ''' assigned it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count on each call, so rows that are Deleted but not yet accepted are
            ''' still counted; Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row at that position, so an index outside zero to Count minus one
            ''' throws from the rows collection instead of returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexNavTwrrHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexNavTwrrHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after the base
            ''' DataTable handling, and they carry the row already cast to LorvoVexNavTwrrHstRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanging As LorvoVexNavTwrrHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanged As LorvoVexNavTwrrHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleting As LorvoVexNavTwrrHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleted As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Takes a row made by NewLorvoVexNavTwrrHstRow and not yet added; Rows.Add checks it
            ''' against the key and the non-null rules and throws on a duplicate qFundCode and
            ''' ValueDate or on any column left DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddLorvoVexNavTwrrHstRow(ByVal qFundCode As String, ByVal ValueDate As Date, ByVal LastValueDate As Date, ByVal NAV As Decimal, ByVal Cost As Decimal, ByVal AccMV As Decimal, ByVal Capital As Decimal, ByVal IncomeWDL As Decimal, ByVal LVNAV As Decimal, ByVal LVCapital As Decimal, ByVal TWRR As Double, ByVal NetTWRR As Double, ByVal TWRRPrice As Double, ByVal Expenses As Decimal, ByVal ImpExp As Decimal, ByVal EAV As Decimal, ByVal EVG As Decimal, ByVal EAVLst As Decimal, ByVal EAVTWRRPrice As Double, ByVal BAV As Decimal, ByVal BVG As Decimal, ByVal BAVLst As Decimal, ByVal BAVTWRRPrice As Double, ByVal CAV As Decimal, ByVal CVG As Decimal, ByVal CAVLst As Decimal, ByVal CAVTWRRPrice As Double, ByVal DAV As Decimal, ByVal DVG As Decimal, ByVal DAVLst As Decimal, ByVal DAVTWRRPrice As Double, ByVal NetTWRRPrice As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexNavTwrrHstRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowLorvoVexNavTwrrHstRow As LorvoVexNavTwrrHstRow = CType(Me.NewRow,LorvoVexNavTwrrHstRow)
                ' ItemArray assigns by position, so this array must follow the column order of
                ' InitClass: for example TWRR is element 10 and lands in the eleventh column
                ' added, TWRR. Reordering the parameters or the columns would quietly put values
                ' in the wrong column wherever the types convert.
                Dim columnValuesArray() As Object = New Object() {qFundCode, ValueDate, LastValueDate, NAV, Cost, AccMV, Capital, IncomeWDL, LVNAV, LVCapital, TWRR, NetTWRR, TWRRPrice, Expenses, ImpExp, EAV, EVG, EAVLst, EAVTWRRPrice, BAV, BVG, BAVLst, BAVTWRRPrice, CAV, CVG, CAVLst, CAVTWRRPrice, DAV, DVG, DAVLst, DAVTWRRPrice, NetTWRRPrice, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each value to its column's type and enforces
                ' MaxLength, so a qFundCode longer than 15 characters fails here before the row is
                ' added.
                rowLorvoVexNavTwrrHstRow.ItemArray = columnValuesArray
                ' If Add throws, for example because the same fund code and value date are already
                ' present, the row stays detached and the caller gets the exception instead of a
                ' row.
                Me.Rows.Add(rowLorvoVexNavTwrrHstRow)
                Return rowLorvoVexNavTwrrHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqFundCodeValueDate(ByVal qFundCode As String, ByVal ValueDate As Date) As LorvoVexNavTwrrHstRow
                ' Rows.Find needs a primary key, and InitClass makes Constraint1 that key. The
                ' values must be given in its order, qFundCode and then ValueDate. Nothing comes
                ' back when there is no match, and dates must match exactly, time of day included,
                ' so a row stored at midnight is not found by a search using the same day at
                ' 09:30.
                Return CType(Me.Rows.Find(New Object() {qFundCode, ValueDate}),LorvoVexNavTwrrHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema without the rows through CreateInstance.
                ' InitVars then points the typed column fields at the clone's own columns, so
                ' members such as KeyInByColumn on the clone return its columns.
                Dim cln As LorvoVexNavTwrrHstDataTable = CType(MyBase.Clone,LorvoVexNavTwrrHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base table when it needs a fresh instance, as in Clone, and the
                ' cast in Clone relies on it returning this type.
                Return New LorvoVexNavTwrrHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name, and a name with no matching column gives Nothing,
                ' so renaming a column in InitClass without changing the name here leaves that
                ' field Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls sets the column ordinals, which the
                ' positional array in AddLorvoVexNavTwrrHstRow and any ItemArray read depend on.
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
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The third argument, true, makes this constraint the primary key that Rows.Find
                ' uses. With it, adding a second row with the same fund code and value date throws
                ' a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnValueDate}, true))
                ' The key columns reject DBNull, so a key lookup never has to match a null part.
                Me.columnqFundCode.AllowDBNull = false
                ' A string longer than 15 characters is rejected when it is set on qFundCode.
                Me.columnqFundCode.MaxLength = 15
                Me.columnValueDate.AllowDBNull = false
                ' Every remaining column also rejects DBNull and none has a default, so each of
                ' the 34 columns of a row from NewLorvoVexNavTwrrHstRow must be set before
                ' Rows.Add, or the add fails.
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
                ' KeyInBy values longer than 20 characters are rejected when set.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexNavTwrrHstRow() As LorvoVexNavTwrrHstRow
                ' The new row has this table's schema but is detached; it does not count in Count
                ' and cannot be found by FindByqFundCodeValueDate until it is added.
                Return CType(Me.NewRow,LorvoVexNavTwrrHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override is what makes NewRow, and so NewLorvoVexNavTwrrHstRow and the Add
                ' function, produce LorvoVexNavTwrrHstRow instances.
                Return New LorvoVexNavTwrrHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so rows it creates match the
                ' casts used elsewhere in this class.
                Return GetType(LorvoVexNavTwrrHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling, including the untyped RowChanged event, runs first, and the
                ' typed event follows with the same row and DataRowAction.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexNavTwrrHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowChanged(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Changing event fires after the base RowChanging, while the proposed
                ' values have not yet been committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexNavTwrrHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowChanging(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this fires the row is in the Deleted state, so a handler that reads current
                ' column values from the row gets a DeletedRowInaccessibleException and must ask
                ' for the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexNavTwrrHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowDeleted(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Also raised when a row is removed through RemoveLorvoVexNavTwrrHstRow, because
                ' removing a row first deletes it.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexNavTwrrHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowDeleting(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose sequence holds two wildcard elements, schema content
                ' and diffgram content, plus two attributes fixed to the dataset namespace and
                ' this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is made only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as "unbounded", so any number of schema elements, zero
                ' included, is allowed.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexNavTwrrHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already holds schemas for the
                ' dataset's target namespace; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each candidate is written
                        ' to s2 after SetLength(0) clears what the previous candidate left there.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, so candidates of a different size are
                            ' skipped without comparing bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first differing byte.
                                ' With two identical 1200-byte streams Position reaches 1200 and
                                ' the type is returned without adding a duplicate schema, while a
                                ' difference at byte 36 leaves Position at 37 and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return and when
                        ' writing or reading throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matches byte for byte, including when a schema
                ' with the same namespace but different content is present, so the set can end up
                ' with two schemas for that namespace.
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
            ''' The second table declares the same four typed row events as the first, each using
            ''' spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanging As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowChanged As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleting As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event spUpdateTrnDefLCDNCDMatDateRowDeleted As spUpdateTrnDefLCDNCDMatDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
