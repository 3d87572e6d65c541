' Holds a typed working table whose rows are found by a business date and fund code pair and carry
' fund values, fees, and paired weight and return figures for cash, bonds and thirty-one numbered
' slots. InitVars looks up each column by name once and caches it in a field. The read-only
' ColumnN properties then hand out those cached columns without a further lookup. Rows are added
' either as ready-made rows or from eighty-one positional values, which must follow the table's
' column order, and are found again through the row collection's primary-key search. Clone relies
' on CreateInstance for the new table and then calls InitVars so the copy's cached columns belong
' to the copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            
            
            
            
            ''' <summary>
            ''' Hands out the cached DataColumn for Return2, not a row value. Read a row's figure
            ''' with row(table.Return2Column), or pass it wherever a DataColumn object is needed,
            ''' such as DataRow.IsNull. The field is filled only by InitVars, so until that has run
            ''' against this table's Columns the property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return2Column() As Global.System.Data.DataColumn
                Get
                    ' Reads the field rather than Columns("Return2"), so each access skips the
                    ' by-name lookup. The field keeps pointing at the same column object even if
                    ' that column is later removed from Columns, until InitVars runs again.
                    Return Me.columnReturn2
                End Get
            End Property
            
            ''' <summary>
            ''' Each call returns the same DataColumn instance, so callers can compare it by
            ''' reference with a column from an event. For example, e.Column Is table.Return3Column
            ''' tells whether a ColumnChanged event concerns Return3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn3
                End Get
            End Property
            
            ''' <summary>
            ''' Only the reference is read-only. The DataColumn itself stays mutable, so changing
            ''' its Expression, DefaultValue or AllowDBNull through this property alters the table's
            ''' schema for every caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn4
                End Get
            End Property
            
            ''' <summary>
            ''' On a table made by Clone this returns the clone's own Return5 column, because Clone
            ''' reruns InitVars. A column object taken from the source table does not belong to the
            ''' clone and cannot index the clone's rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn5
                End Get
            End Property
            
            ''' <summary>
            ''' In the value-list add overload, Return6 is element 56. ItemArray assigns by
            ''' position, so that argument lands in this column only when Return6 is also the column
            ''' at index 56.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return6Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn6
                End Get
            End Property
            
            ''' <summary>
            ''' If the table had no column named Return7 when InitVars ran, this returns Nothing
            ''' rather than throwing. The problem then shows up only where a caller uses the Nothing
            ''' it gets back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return7Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn7
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return8Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn8
                End Get
            End Property
            
            ''' <summary>
            ''' A row added through the single-row overload without a value here holds DBNull. Test
            ''' row.IsNull(table.Return9Column) before converting, because converting DBNull.Value
            ''' to Double throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return9Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn9
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return10Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn10
                End Get
            End Property
            
            ''' <summary>
            ''' In the add overload's value list, ReturnK sits at index 50 plus K. Return11 is
            ''' therefore element 61, the sixty-second value passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return11Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn11
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return12Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn12
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return13Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn13
                End Get
            End Property
            
            ''' <summary>
            ''' WeightK sits at index 17 plus K and ReturnK at 50 plus K, so each weight and its
            ''' matching return are 33 positions apart in the value list. Weight14 is at 31 and
            ''' Return14 at 64.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return14Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn14
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return15Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn15
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return16Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn16
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return17Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn17
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row class reads and writes its Return18 figure through the column this
            ''' property exposes. Rebinding the field in InitVars is what keeps row access pointed
            ''' at this table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return18Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn18
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return19Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn19
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return20Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn20
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return21Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn21
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing here checks the stored value. Any range rule for the Return22 figure must be
            ''' applied by the caller or by a constraint on the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return22Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn22
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return23Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn23
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return24Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn24
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return25Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn25
                End Get
            End Property
            
            ''' <summary>
            ''' Like every ColumnN property, this getter has no side effects and allocates nothing.
            ''' Calling it repeatedly inside a row loop costs only a field read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return26Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn26
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return27Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn27
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return28Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn28
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return29Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn29
                End Get
            End Property
            
            ''' <summary>
            ''' Return30 is the last of the eighty-one columns this code maps, at index 80 in the
            ''' value list. An array longer than the table's column count makes the ItemArray
            ''' assignment throw ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return30Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn30
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that AcceptChanges has not
            ''' yet removed, so it can exceed the number of rows a default DataView shows.
            ''' Browsable(false) keeps it out of designer property grids.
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
            ''' Default property, so table(0) returns the first row. The index must lie between 0
            ''' and Count - 1, or the Rows indexer throws IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexAttributionWrkRow
                Get
                    Return CType(Me.Rows(index),LorvoVexAttributionWrkRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Appends a row the caller built with this table's NewRow and filled in. Rows.Add
            ''' throws ArgumentException for a row that belongs to another table or is already in
            ''' this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call from values given in the table's column order,
            ''' and returns the attached row so the caller can keep editing it. The Date, Decimal
            ''' and Double parameters are value types, so this overload cannot leave any column
            ''' null. Use NewRow and the single-row overload when some figures must be DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexAttributionWrkRow( _
                        ByVal BizDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundVal As Decimal,  _
                        ByVal EquityVal As Decimal,  _
                        ByVal CashVal As Decimal,  _
                        ByVal BondVal As Decimal,  _
                        ByVal Liquid As Decimal,  _
                        ByVal FundPL As Decimal,  _
                        ByVal FundReturn As Decimal,  _
                        ByVal MgrFee As Decimal,  _
                        ByVal OtherExp As Decimal,  _
                        ByVal NetRtn As Decimal,  _
                        ByVal ForeignInv As Decimal,  _
                        ByVal ForeignPL As Decimal,  _
                        ByVal FXGains As Decimal,  _
                        ByVal WeightCash As Double,  _
                        ByVal WeightBond As Double,  _
                        ByVal Weight0 As Double,  _
                        ByVal Weight1 As Double,  _
                        ByVal Weight2 As Double,  _
                        ByVal Weight3 As Double,  _
                        ByVal Weight4 As Double,  _
                        ByVal Weight5 As Double,  _
                        ByVal Weight6 As Double,  _
                        ByVal Weight7 As Double,  _
                        ByVal Weight8 As Double,  _
                        ByVal Weight9 As Double,  _
                        ByVal Weight10 As Double,  _
                        ByVal Weight11 As Double,  _
                        ByVal Weight12 As Double,  _
                        ByVal Weight13 As Double,  _
                        ByVal Weight14 As Double,  _
                        ByVal Weight15 As Double,  _
                        ByVal Weight16 As Double,  _
                        ByVal Weight17 As Double,  _
                        ByVal Weight18 As Double,  _
                        ByVal Weight19 As Double,  _
                        ByVal Weight20 As Double,  _
                        ByVal Weight21 As Double,  _
                        ByVal Weight22 As Double,  _
                        ByVal Weight23 As Double,  _
                        ByVal Weight24 As Double,  _
                        ByVal Weight25 As Double,  _
                        ByVal Weight26 As Double,  _
                        ByVal Weight27 As Double,  _
                        ByVal Weight28 As Double,  _
                        ByVal Weight29 As Double,  _
                        ByVal Weight30 As Double,  _
                        ByVal ReturnCash As Double,  _
                        ByVal ReturnBond As Double,  _
                        ByVal Return0 As Double,  _
                        ByVal Return1 As Double,  _
                        ByVal Return2 As Double,  _
                        ByVal Return3 As Double,  _
                        ByVal Return4 As Double,  _
                        ByVal Return5 As Double,  _
                        ByVal Return6 As Double,  _
                        ByVal Return7 As Double,  _
                        ByVal Return8 As Double,  _
                        ByVal Return9 As Double,  _
                        ByVal Return10 As Double,  _
                        ByVal Return11 As Double,  _
                        ByVal Return12 As Double,  _
                        ByVal Return13 As Double,  _
                        ByVal Return14 As Double,  _
                        ByVal Return15 As Double,  _
                        ByVal Return16 As Double,  _
                        ByVal Return17 As Double,  _
                        ByVal Return18 As Double,  _
                        ByVal Return19 As Double,  _
                        ByVal Return20 As Double,  _
                        ByVal Return21 As Double,  _
                        ByVal Return22 As Double,  _
                        ByVal Return23 As Double,  _
                        ByVal Return24 As Double,  _
                        ByVal Return25 As Double,  _
                        ByVal Return26 As Double,  _
                        ByVal Return27 As Double,  _
                        ByVal Return28 As Double,  _
                        ByVal Return29 As Double,  _
                        ByVal Return30 As Double) As LorvoVexAttributionWrkRow
                ' NewRow returns a detached row that already has the table's columns and defaults.
                ' It is not in Rows until the Add below, so an exception while filling it leaves
                ' the table unchanged.
                Dim rowLorvoVexAttributionWrkRow As LorvoVexAttributionWrkRow = CType(Me.NewRow,LorvoVexAttributionWrkRow)
                ' This order must match the table's column order: BizDate and qFundCode at 0 and
                ' 1, the thirteen Decimal figures at 2 to 14, WeightCash and WeightBond at 15 and
                ' 16, Weight0 to Weight30 at 17 to 47, ReturnCash and ReturnBond at 48 and 49, and
                ' Return0 to Return30 at 50 to 80. That makes eighty-one values in all. Two
                ' swapped entries of compatible types are stored in each other's columns without
                ' any error.
                Dim columnValuesArray() As Object = New Object() {BizDate, qFundCode, FundVal, EquityVal, CashVal, BondVal, Liquid, FundPL, FundReturn, MgrFee, OtherExp, NetRtn, ForeignInv, ForeignPL, FXGains, WeightCash, WeightBond, Weight0, Weight1, Weight2, Weight3, Weight4, Weight5, Weight6, Weight7, Weight8, Weight9, Weight10, Weight11, Weight12, Weight13, Weight14, Weight15, Weight16, Weight17, Weight18, Weight19, Weight20, Weight21, Weight22, Weight23, Weight24, Weight25, Weight26, Weight27, Weight28, Weight29, Weight30, ReturnCash, ReturnBond, Return0, Return1, Return2, Return3, Return4, Return5, Return6, Return7, Return8, Return9, Return10, Return11, Return12, Return13, Return14, Return15, Return16, Return17, Return18, Return19, Return20, Return21, Return22, Return23, Return24, Return25, Return26, Return27, Return28, Return29, Return30}
                ' ItemArray writes each element into the column at the same index, converting it
                ' to that column's DataType. A value that does not match its column's type throws
                ' InvalidCastException.
                rowLorvoVexAttributionWrkRow.ItemArray = columnValuesArray
                ' Adding is the step that applies the table's constraints. If a primary key over
                ' BizDate and qFundCode is in place, a second row with the same pair throws
                ' ConstraintException here and the row stays detached.
                Me.Rows.Add(rowLorvoVexAttributionWrkRow)
                ' The returned row is the same object now held in Rows, so later edits to it
                ' change the table directly.
                Return rowLorvoVexAttributionWrkRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its BizDate and qFundCode pair and returns Nothing when no row
            ''' matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByBizDateqFundCode(ByVal BizDate As Date, ByVal qFundCode As String) As LorvoVexAttributionWrkRow
                ' Rows.Find works only on a table with a primary key and throws
                ' MissingPrimaryKeyException without one. The two values must match the key's
                ' column count and order. A key of a different length makes Find throw
                ' ArgumentException.
                Return CType(Me.Rows.Find(New Object() {BizDate, qFundCode}),LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure but none of its rows, and returns a table of this same
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone gets its new table from CreateInstance below and then copies the
                ' schema into it. The CType to this class succeeds because CreateInstance returns
                ' this class.
                Dim cln As LorvoVexAttributionWrkDataTable = CType(MyBase.Clone,LorvoVexAttributionWrkDataTable)
                ' The clone's cached fields must point at the clone's own columns, not the source
                ' table's. This call does that by looking each column up by name in the clone's
                ' Columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it needs an empty table of the same type, as
            ''' Clone does. Returning this class keeps the typed members available on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexAttributionWrkDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached column field by name to the column in this table's own Columns.
            ''' Clone calls it on the copy. Any name that matches no column leaves its field
            ''' Nothing, and its ColumnN property then returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The DataColumnCollection string indexer returns Nothing for an unknown name
                ' instead of throwing. It matches names without regard to case unless two columns
                ' differ only by case.
                Me.columnBizDate = MyBase.Columns("BizDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundVal = MyBase.Columns("FundVal")
                Me.columnEquityVal = MyBase.Columns("EquityVal")
                Me.columnCashVal = MyBase.Columns("CashVal")
                Me.columnBondVal = MyBase.Columns("BondVal")
                Me.columnLiquid = MyBase.Columns("Liquid")
                Me.columnFundPL = MyBase.Columns("FundPL")
                Me.columnFundReturn = MyBase.Columns("FundReturn")
                Me.columnMgrFee = MyBase.Columns("MgrFee")
                Me.columnOtherExp = MyBase.Columns("OtherExp")
                Me.columnNetRtn = MyBase.Columns("NetRtn")
                Me.columnForeignInv = MyBase.Columns("ForeignInv")
                Me.columnForeignPL = MyBase.Columns("ForeignPL")
                Me.columnFXGains = MyBase.Columns("FXGains")
                ' Fields are filled in the same order as the value list in the add overload, which
                ' makes a missing or extra name easy to spot. These lookups still go by name and
                ' do not depend on position.
                Me.columnWeightCash = MyBase.Columns("WeightCash")
                Me.columnWeightBond = MyBase.Columns("WeightBond")
                Me.columnWeight0 = MyBase.Columns("Weight0")
                Me.columnWeight1 = MyBase.Columns("Weight1")
                Me.columnWeight2 = MyBase.Columns("Weight2")
                Me.columnWeight3 = MyBase.Columns("Weight3")
                Me.columnWeight4 = MyBase.Columns("Weight4")
                Me.columnWeight5 = MyBase.Columns("Weight5")
                Me.columnWeight6 = MyBase.Columns("Weight6")
                Me.columnWeight7 = MyBase.Columns("Weight7")
                Me.columnWeight8 = MyBase.Columns("Weight8")
                Me.columnWeight9 = MyBase.Columns("Weight9")
                Me.columnWeight10 = MyBase.Columns("Weight10")
                Me.columnWeight11 = MyBase.Columns("Weight11")
                Me.columnWeight12 = MyBase.Columns("Weight12")
                Me.columnWeight13 = MyBase.Columns("Weight13")
                Me.columnWeight14 = MyBase.Columns("Weight14")
                Me.columnWeight15 = MyBase.Columns("Weight15")
                Me.columnWeight16 = MyBase.Columns("Weight16")
                Me.columnWeight17 = MyBase.Columns("Weight17")
                Me.columnWeight18 = MyBase.Columns("Weight18")
                Me.columnWeight19 = MyBase.Columns("Weight19")
                Me.columnWeight20 = MyBase.Columns("Weight20")
                Me.columnWeight21 = MyBase.Columns("Weight21")
                Me.columnWeight22 = MyBase.Columns("Weight22")
                Me.columnWeight23 = MyBase.Columns("Weight23")
                Me.columnWeight24 = MyBase.Columns("Weight24")
                Me.columnWeight25 = MyBase.Columns("Weight25")
                Me.columnWeight26 = MyBase.Columns("Weight26")
                Me.columnWeight27 = MyBase.Columns("Weight27")
                Me.columnWeight28 = MyBase.Columns("Weight28")
                Me.columnWeight29 = MyBase.Columns("Weight29")
                Me.columnWeight30 = MyBase.Columns("Weight30")
                ' ReturnCash and ReturnBond come before Return0, just as WeightCash and WeightBond
                ' come before Weight0. The two groups share one layout.
                Me.columnReturnCash = MyBase.Columns("ReturnCash")
                Me.columnReturnBond = MyBase.Columns("ReturnBond")
                Me.columnReturn0 = MyBase.Columns("Return0")
                Me.columnReturn1 = MyBase.Columns("Return1")
                Me.columnReturn2 = MyBase.Columns("Return2")
                Me.columnReturn3 = MyBase.Columns("Return3")
                Me.columnReturn4 = MyBase.Columns("Return4")
                Me.columnReturn5 = MyBase.Columns("Return5")
                Me.columnReturn6 = MyBase.Columns("Return6")
                Me.columnReturn7 = MyBase.Columns("Return7")
                Me.columnReturn8 = MyBase.Columns("Return8")
                Me.columnReturn9 = MyBase.Columns("Return9")
                Me.columnReturn10 = MyBase.Columns("Return10")
                Me.columnReturn11 = MyBase.Columns("Return11")
                Me.columnReturn12 = MyBase.Columns("Return12")
                Me.columnReturn13 = MyBase.Columns("Return13")
                Me.columnReturn14 = MyBase.Columns("Return14")
                Me.columnReturn15 = MyBase.Columns("Return15")
                Me.columnReturn16 = MyBase.Columns("Return16")
                Me.columnReturn17 = MyBase.Columns("Return17")
                Me.columnReturn18 = MyBase.Columns("Return18")
                Me.columnReturn19 = MyBase.Columns("Return19")
                Me.columnReturn20 = MyBase.Columns("Return20")
                Me.columnReturn21 = MyBase.Columns("Return21")
                Me.columnReturn22 = MyBase.Columns("Return22")
                Me.columnReturn23 = MyBase.Columns("Return23")
                Me.columnReturn24 = MyBase.Columns("Return24")
                Me.columnReturn25 = MyBase.Columns("Return25")
                Me.columnReturn26 = MyBase.Columns("Return26")
                Me.columnReturn27 = MyBase.Columns("Return27")
                Me.columnReturn28 = MyBase.Columns("Return28")
                Me.columnReturn29 = MyBase.Columns("Return29")
                ' Return30 is the eighty-first lookup, one for each value the add overload passes.
                ' A column that has no lookup here is not bound to a field and can be reached only
                ' through Columns by name.
                Me.columnReturn30 = MyBase.Columns("Return30")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
