Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Return2Column hands out the DataColumn object kept in columnReturn2, not a value.
            ''' Callers can use it to index any row, to name the column in Select or Compute
            ''' expressions, or to read its DataType and default. DebuggerNonUserCode makes the
            ''' debugger step over this getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return2Column() As DataColumn
                Get
                    ' The getter does no lookup of its own and returns whatever InitVars last
                    ' stored. If that lookup found no column named Return2, this returns Nothing.
                    Return Me.columnReturn2
                End Get
            End Property
            
            ''' <summary>
            ''' Return3 fills index 53 (50 plus 3) of the positional array built by the
            ''' many-argument AddLorvoVexAttributionWrkRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return3Column() As DataColumn
                Get
                    ' This is a cached reference. If the column is removed from Columns
                    ' afterwards, this getter still returns the old object until InitVars runs
                    ' again.
                    Return Me.columnReturn3
                End Get
            End Property
            
            ''' <summary>
            ''' Return4 takes the Return4 argument at index 54. That argument arrives as a Double,
            ''' unlike the fund amounts, which arrive as Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return4Column() As DataColumn
                Get
                    ' A caller holding this column can read the same field from every row without
                    ' repeating the name lookup. That matters across 81 columns.
                    Return Me.columnReturn4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return5Column() As DataColumn
                Get
                    ' Return5 through Return9 take indexes 55 to 59 in the add array, one step per
                    ' suffix.
                    Return Me.columnReturn5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return6Column() As DataColumn
                Get
                    Return Me.columnReturn6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return7Column() As DataColumn
                Get
                    ' Return7 sits at index 57. Its Weight counterpart, Weight7, sits at 24, which
                    ' is 17 plus 7. The Weight and Return series therefore stay 33 positions apart
                    ' for the same suffix.
                    Return Me.columnReturn7
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return8Column() As DataColumn
                Get
                    Return Me.columnReturn8
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return9Column() As DataColumn
                Get
                    Return Me.columnReturn9
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return10Column() As DataColumn
                Get
                    ' Return10 is at index 60. Weight10 is at 27, and 60 minus 27 gives the fixed
                    ' gap of 33 between matching Weight and Return columns.
                    Return Me.columnReturn10
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return11Column() As DataColumn
                Get
                    Return Me.columnReturn11
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return12Column() As DataColumn
                Get
                    Return Me.columnReturn12
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return13Column() As DataColumn
                Get
                    ' Return13 is filled from index 63 of the add array.
                    Return Me.columnReturn13
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return14Column() As DataColumn
                Get
                    Return Me.columnReturn14
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return15Column() As DataColumn
                Get
                    ' Return15 is at index 65, midway through the Return series, which runs from
                    ' 50 to 80.
                    Return Me.columnReturn15
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return16Column() As DataColumn
                Get
                    Return Me.columnReturn16
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return17Column() As DataColumn
                Get
                    Return Me.columnReturn17
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return18Column() As DataColumn
                Get
                    ' Return18 is at index 68. A column inserted anywhere before index 68 in the
                    ' schema would push this value into the wrong column.
                    Return Me.columnReturn18
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return19Column() As DataColumn
                Get
                    Return Me.columnReturn19
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return20Column() As DataColumn
                Get
                    ' Return20 is filled from index 70. Weight20 is at 37.
                    Return Me.columnReturn20
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return21Column() As DataColumn
                Get
                    Return Me.columnReturn21
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return22Column() As DataColumn
                Get
                    Return Me.columnReturn22
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return23Column() As DataColumn
                Get
                    ' Return23 is at index 73.
                    Return Me.columnReturn23
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return24Column() As DataColumn
                Get
                    Return Me.columnReturn24
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return25Column() As DataColumn
                Get
                    ' Return25 is at index 75, five positions before the last value of the array.
                    Return Me.columnReturn25
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return26Column() As DataColumn
                Get
                    Return Me.columnReturn26
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return27Column() As DataColumn
                Get
                    ' Return27 is at index 77.
                    Return Me.columnReturn27
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return28Column() As DataColumn
                Get
                    Return Me.columnReturn28
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return29Column() As DataColumn
                Get
                    ' Return29 is at index 79, the second-to-last slot.
                    Return Me.columnReturn29
                End Get
            End Property
            
            ''' <summary>
            ''' Return30 is the final column property. It maps to index 80, the last of the 81
            ''' values, so the array length is 81.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return30Column() As DataColumn
                Get
                    ' If Return30 were dropped from the schema, the 81-value array would exceed
                    ' the column count. ItemArray would then throw, and no row would be added by
                    ' the many-argument add.
                    Return Me.columnReturn30
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. It does not change how
            ''' the value is computed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs. This count
                    ' can therefore be higher than the number of live records.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, Item lets a caller write table(i) and get a typed row
            ''' without a cast. The cast on the Rows entry cannot fail as long as every row was made
            ''' by this table's NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexAttributionWrkRow
                Get
                    ' An index outside 0 to Count - 1 throws. A row returned here may be in the
                    ' Deleted state, and reading its fields then throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),LorvoVexAttributionWrkRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Overloads lets this Sub share its name with the Function below that builds the row
            ''' from raw values. This version suits callers that already filled a row themselves.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                ' The row must come from this table's NewRow and must not already be attached.
                ' Adding a row that belongs to another table throws ArgumentException. If the
                ' table has a primary key, a duplicate key throws ConstraintException here.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Each argument is a plain value type or String, so a caller cannot pass DBNull
            ''' through this overload. To leave a field empty, a caller must build the row by hand
            ''' and use the single-argument Sub. The fund amounts are Decimal and keep exact decimal
            ''' digits. The Weight and Return values are Double and can carry binary rounding, for
            ''' example 0.1 plus 0.2 stored as 0.30000000000000004.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a detached row filled with column defaults. It joins the table
                ' only at the Rows.Add below.
                Dim rowLorvoVexAttributionWrkRow As LorvoVexAttributionWrkRow = CType(Me.NewRow,LorvoVexAttributionWrkRow)
                ' ItemArray assigns by position, so this order must match the column order
                ' exactly. Position 0 is BizDate and position 1 is qFundCode. Positions 2 to 14
                ' hold the thirteen fund amounts, 15 is WeightCash and 16 is WeightBond. WeightN
                ' sits at 17 + N, for example Weight30 at 47. Position 48 is ReturnCash and 49 is
                ' ReturnBond. ReturnN sits at 50 + N, for example Return30 at 80, giving 81 values
                ' in all. If a column is inserted or reordered without updating this list, every
                ' later value shifts into the wrong column with no error.
                Dim columnValuesArray() As Object = New Object() {BizDate, qFundCode, FundVal, EquityVal, CashVal, BondVal, Liquid, FundPL, FundReturn, MgrFee, OtherExp, NetRtn, ForeignInv, ForeignPL, FXGains, WeightCash, WeightBond, Weight0, Weight1, Weight2, Weight3, Weight4, Weight5, Weight6, Weight7, Weight8, Weight9, Weight10, Weight11, Weight12, Weight13, Weight14, Weight15, Weight16, Weight17, Weight18, Weight19, Weight20, Weight21, Weight22, Weight23, Weight24, Weight25, Weight26, Weight27, Weight28, Weight29, Weight30, ReturnCash, ReturnBond, Return0, Return1, Return2, Return3, Return4, Return5, Return6, Return7, Return8, Return9, Return10, Return11, Return12, Return13, Return14, Return15, Return16, Return17, Return18, Return19, Return20, Return21, Return22, Return23, Return24, Return25, Return26, Return27, Return28, Return29, Return30}
                ' An array longer than the table's column count throws ArgumentException. A value
                ' that cannot be converted to its column's type also fails here. In both cases the
                ' row is never added.
                rowLorvoVexAttributionWrkRow.ItemArray = columnValuesArray
                ' The row becomes Added only at this point. If a primary key exists and another
                ' row already has the same BizDate and qFundCode, Add throws and no row is added.
                Me.Rows.Add(rowLorvoVexAttributionWrkRow)
                ' The returned row is the same instance that now sits in the table. Changing it
                ' changes the table's contents.
                Return rowLorvoVexAttributionWrkRow
            End Function
            
            ''' <summary>
            ''' The key is matched with DateTime equality, so the time of day counts. A BizDate of
            ''' midnight will not find a row stored with 09:30 on the same day. The qFundCode
            ''' comparison follows the table's CaseSensitive setting, which is False unless changed,
            ''' so "abc" would find a row keyed "ABC".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByBizDateqFundCode(ByVal BizDate As Date, ByVal qFundCode As String) As LorvoVexAttributionWrkRow
                ' Rows.Find needs a primary key of exactly two columns, matched in the order
                ' BizDate then qFundCode. Without such a key it throws MissingPrimaryKeyException.
                ' It returns Nothing when no row matches, so callers must check for Nothing before
                ' using the result.
                Return CType(Me.Rows.Find(New Object() {BizDate, qFundCode}),LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' The clone keeps the table name and column definitions but shares no rows or column
            ''' objects with this table. Edits to either table do not reach the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone copies the schema, constraints and primary key but no rows. The
                ' copy is built through CreateInstance, which is why the cast to this type
                ' succeeds.
                Dim cln As LorvoVexAttributionWrkDataTable = CType(MyBase.Clone,LorvoVexAttributionWrkDataTable)
                ' The clone's columns are new objects. The cached fields must be re-read from the
                ' clone's own Columns, or its column properties would not refer to the clone's
                ' columns.
                cln.InitVars
                ' The returned clone belongs to no DataSet. Relations defined on the parent
                ' DsProGenBo are not carried over, because they live on the DataSet, not on the
                ' table.
                Return cln
            End Function
            
            ''' <summary>
            ''' Without this override, Clone, Copy and similar base operations would build a plain
            ''' DataTable, and the typed properties would be lost on the copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy call this to make the empty instance. Returning a plain
                ' DataTable here would make the cast in Clone fail.
                Return New LorvoVexAttributionWrkDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars must run whenever the Columns collection gets new column objects, as Clone
            ''' shows. Otherwise every cached field keeps pointing at the old columns. It is Friend,
            ''' so only code in the same assembly can call it. The 81 assignments follow the same
            ''' order as the add array, which makes the two lists easy to compare when a column
            ''' changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a name that is not in the collection yields
                ' Nothing without an error. Renaming a column in the schema without changing the
                ' string here leaves the matching property returning Nothing.
                Me.columnBizDate = MyBase.Columns("BizDate")
                ' qFundCode is the second key column. Its field must refer to the column at index
                ' 1 of the add array, or FindByBizDateqFundCode and the add would disagree about
                ' which value is the fund code.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                ' FundVal through FXGains are the thirteen Decimal amounts at indexes 2 to 14.
                Me.columnFundVal = MyBase.Columns("FundVal")
                Me.columnEquityVal = MyBase.Columns("EquityVal")
                Me.columnCashVal = MyBase.Columns("CashVal")
                Me.columnBondVal = MyBase.Columns("BondVal")
                ' Liquid is at index 6 of the add array. Its field name drops the Val suffix used
                ' by the four columns before it, so the string must be copied as it stands.
                Me.columnLiquid = MyBase.Columns("Liquid")
                Me.columnFundPL = MyBase.Columns("FundPL")
                Me.columnFundReturn = MyBase.Columns("FundReturn")
                ' MgrFee is at index 9 and OtherExp at 10, just ahead of NetRtn at 11.
                Me.columnMgrFee = MyBase.Columns("MgrFee")
                Me.columnOtherExp = MyBase.Columns("OtherExp")
                Me.columnNetRtn = MyBase.Columns("NetRtn")
                Me.columnForeignInv = MyBase.Columns("ForeignInv")
                Me.columnForeignPL = MyBase.Columns("ForeignPL")
                ' FXGains is the last Decimal amount, at index 14. From WeightCash on, every value
                ' in the add array is a Double.
                Me.columnFXGains = MyBase.Columns("FXGains")
                ' These string names must match both the schema and the field each one is assigned
                ' to. Swapping two names here would swap the columns behind two properties without
                ' any error.
                Me.columnWeightCash = MyBase.Columns("WeightCash")
                ' WeightBond is at index 16. Weight0 at index 17 starts the numbered weights, so
                ' WeightN maps to 17 plus N.
                Me.columnWeightBond = MyBase.Columns("WeightBond")
                ' Weight0 is at index 17, so the numbered series starts at zero, not one. Weight1
                ' is therefore at 18, not 17.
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
                ' Weight10 sits at index 27.
                Me.columnWeight10 = MyBase.Columns("Weight10")
                Me.columnWeight11 = MyBase.Columns("Weight11")
                Me.columnWeight12 = MyBase.Columns("Weight12")
                Me.columnWeight13 = MyBase.Columns("Weight13")
                Me.columnWeight14 = MyBase.Columns("Weight14")
                ' Weight15 sits at index 32.
                Me.columnWeight15 = MyBase.Columns("Weight15")
                Me.columnWeight16 = MyBase.Columns("Weight16")
                Me.columnWeight17 = MyBase.Columns("Weight17")
                Me.columnWeight18 = MyBase.Columns("Weight18")
                Me.columnWeight19 = MyBase.Columns("Weight19")
                ' Weight20 sits at index 37.
                Me.columnWeight20 = MyBase.Columns("Weight20")
                Me.columnWeight21 = MyBase.Columns("Weight21")
                Me.columnWeight22 = MyBase.Columns("Weight22")
                Me.columnWeight23 = MyBase.Columns("Weight23")
                Me.columnWeight24 = MyBase.Columns("Weight24")
                ' Weight25 sits at index 42.
                Me.columnWeight25 = MyBase.Columns("Weight25")
                Me.columnWeight26 = MyBase.Columns("Weight26")
                Me.columnWeight27 = MyBase.Columns("Weight27")
                Me.columnWeight28 = MyBase.Columns("Weight28")
                Me.columnWeight29 = MyBase.Columns("Weight29")
                ' Weight30 is the last weight, at index 47. ReturnCash follows directly at 48.
                Me.columnWeight30 = MyBase.Columns("Weight30")
                ' ReturnCash at 48 and ReturnBond at 49 mirror WeightCash and WeightBond at 15 and
                ' 16. The gap is 33 here too.
                Me.columnReturnCash = MyBase.Columns("ReturnCash")
                Me.columnReturnBond = MyBase.Columns("ReturnBond")
                ' Return0 opens the numbered returns at index 50. This is why the existing rule
                ' puts ReturnN at 50 plus N.
                Me.columnReturn0 = MyBase.Columns("Return0")
                Me.columnReturn1 = MyBase.Columns("Return1")
                Me.columnReturn2 = MyBase.Columns("Return2")
                Me.columnReturn3 = MyBase.Columns("Return3")
                Me.columnReturn4 = MyBase.Columns("Return4")
                ' Return5 is at index 55.
                Me.columnReturn5 = MyBase.Columns("Return5")
                Me.columnReturn6 = MyBase.Columns("Return6")
                Me.columnReturn7 = MyBase.Columns("Return7")
                Me.columnReturn8 = MyBase.Columns("Return8")
                Me.columnReturn9 = MyBase.Columns("Return9")
                ' Return10 is at index 60.
                Me.columnReturn10 = MyBase.Columns("Return10")
                Me.columnReturn11 = MyBase.Columns("Return11")
                Me.columnReturn12 = MyBase.Columns("Return12")
                Me.columnReturn13 = MyBase.Columns("Return13")
                Me.columnReturn14 = MyBase.Columns("Return14")
                ' Return15 is at index 65.
                Me.columnReturn15 = MyBase.Columns("Return15")
                Me.columnReturn16 = MyBase.Columns("Return16")
                Me.columnReturn17 = MyBase.Columns("Return17")
                Me.columnReturn18 = MyBase.Columns("Return18")
                Me.columnReturn19 = MyBase.Columns("Return19")
                ' Return20 is at index 70.
                Me.columnReturn20 = MyBase.Columns("Return20")
                Me.columnReturn21 = MyBase.Columns("Return21")
                Me.columnReturn22 = MyBase.Columns("Return22")
                Me.columnReturn23 = MyBase.Columns("Return23")
                Me.columnReturn24 = MyBase.Columns("Return24")
                ' Return25 is at index 75.
                Me.columnReturn25 = MyBase.Columns("Return25")
                Me.columnReturn26 = MyBase.Columns("Return26")
                Me.columnReturn27 = MyBase.Columns("Return27")
                Me.columnReturn28 = MyBase.Columns("Return28")
                Me.columnReturn29 = MyBase.Columns("Return29")
                ' Return30 is the last lookup and matches index 80. A column added to the schema
                ' after it would need both a new assignment here and a new value at index 81 of
                ' the add array.
                Me.columnReturn30 = MyBase.Columns("Return30")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
