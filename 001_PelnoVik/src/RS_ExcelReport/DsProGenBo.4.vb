' Defines part of a strongly typed DataSet: the column layout, keys and null rules of the
' LorvoVexAttributionWrk table, how its typed rows are created and removed, how its row events are
' passed to typed handlers, and how its XML schema is supplied to a schema set. Row creation runs
' from NewLorvoVexAttributionWrkRow through the base NewRow into NewRowFromBuilder, which is why
' the typed casts in this class hold. The row event overrides run the base handler first and then
' raise a typed event. The second class, pGetTotFVByFund, is built through one of three
' constructors and read through column accessors, Count and an integer indexer.
Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Builds all 81 columns in a fixed order, then the key and the null rules. Column
            ''' ordinals follow the Add order: BizDate is 0, qFundCode is 1, the thirteen Decimal
            ''' value columns are 2 to 14, WeightCash is 15, WeightBond is 16, Weight0 to Weight30
            ''' are 17 to 47, ReturnCash is 48, ReturnBond is 49, and Return0 to Return30 are 50 to
            ''' 80. Code that reads columns by ordinal depends on this order, so inserting a column
            ''' here shifts every later index.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' BizDate and qFundCode are the only non-numeric columns, and together they form
                ' the row key set up after all columns exist.
                Me.columnBizDate = New Global.System.Data.DataColumn("BizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBizDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Each amount from FundVal through FXGains is stored as Decimal, so these values
                ' keep exact decimal digits, unlike the Double weight and return columns further
                ' down.
                Me.columnFundVal = New Global.System.Data.DataColumn("FundVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundVal)
                Me.columnEquityVal = New Global.System.Data.DataColumn("EquityVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityVal)
                Me.columnCashVal = New Global.System.Data.DataColumn("CashVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashVal)
                Me.columnBondVal = New Global.System.Data.DataColumn("BondVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondVal)
                Me.columnLiquid = New Global.System.Data.DataColumn("Liquid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquid)
                Me.columnFundPL = New Global.System.Data.DataColumn("FundPL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPL)
                Me.columnFundReturn = New Global.System.Data.DataColumn("FundReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundReturn)
                Me.columnMgrFee = New Global.System.Data.DataColumn("MgrFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgrFee)
                Me.columnOtherExp = New Global.System.Data.DataColumn("OtherExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherExp)
                Me.columnNetRtn = New Global.System.Data.DataColumn("NetRtn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetRtn)
                Me.columnForeignInv = New Global.System.Data.DataColumn("ForeignInv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignInv)
                Me.columnForeignPL = New Global.System.Data.DataColumn("ForeignPL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignPL)
                Me.columnFXGains = New Global.System.Data.DataColumn("FXGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGains)
                ' The weight columns use Double. They run WeightCash, WeightBond, then Weight0
                ' through Weight30, so Weight k sits at ordinal 17 + k. For example, Weight5 is at
                ' ordinal 22.
                Me.columnWeightCash = New Global.System.Data.DataColumn("WeightCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeightCash)
                Me.columnWeightBond = New Global.System.Data.DataColumn("WeightBond", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeightBond)
                Me.columnWeight0 = New Global.System.Data.DataColumn("Weight0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight0)
                Me.columnWeight1 = New Global.System.Data.DataColumn("Weight1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight1)
                Me.columnWeight2 = New Global.System.Data.DataColumn("Weight2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight2)
                Me.columnWeight3 = New Global.System.Data.DataColumn("Weight3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight3)
                Me.columnWeight4 = New Global.System.Data.DataColumn("Weight4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight4)
                Me.columnWeight5 = New Global.System.Data.DataColumn("Weight5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight5)
                Me.columnWeight6 = New Global.System.Data.DataColumn("Weight6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight6)
                Me.columnWeight7 = New Global.System.Data.DataColumn("Weight7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight7)
                Me.columnWeight8 = New Global.System.Data.DataColumn("Weight8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight8)
                Me.columnWeight9 = New Global.System.Data.DataColumn("Weight9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight9)
                Me.columnWeight10 = New Global.System.Data.DataColumn("Weight10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight10)
                Me.columnWeight11 = New Global.System.Data.DataColumn("Weight11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight11)
                Me.columnWeight12 = New Global.System.Data.DataColumn("Weight12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight12)
                Me.columnWeight13 = New Global.System.Data.DataColumn("Weight13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight13)
                Me.columnWeight14 = New Global.System.Data.DataColumn("Weight14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight14)
                Me.columnWeight15 = New Global.System.Data.DataColumn("Weight15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight15)
                Me.columnWeight16 = New Global.System.Data.DataColumn("Weight16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight16)
                Me.columnWeight17 = New Global.System.Data.DataColumn("Weight17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight17)
                Me.columnWeight18 = New Global.System.Data.DataColumn("Weight18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight18)
                Me.columnWeight19 = New Global.System.Data.DataColumn("Weight19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight19)
                Me.columnWeight20 = New Global.System.Data.DataColumn("Weight20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight20)
                Me.columnWeight21 = New Global.System.Data.DataColumn("Weight21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight21)
                Me.columnWeight22 = New Global.System.Data.DataColumn("Weight22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight22)
                Me.columnWeight23 = New Global.System.Data.DataColumn("Weight23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight23)
                Me.columnWeight24 = New Global.System.Data.DataColumn("Weight24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight24)
                Me.columnWeight25 = New Global.System.Data.DataColumn("Weight25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight25)
                Me.columnWeight26 = New Global.System.Data.DataColumn("Weight26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight26)
                Me.columnWeight27 = New Global.System.Data.DataColumn("Weight27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight27)
                Me.columnWeight28 = New Global.System.Data.DataColumn("Weight28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight28)
                Me.columnWeight29 = New Global.System.Data.DataColumn("Weight29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight29)
                Me.columnWeight30 = New Global.System.Data.DataColumn("Weight30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight30)
                ' The return columns mirror the weight columns in the same order and count, so
                ' Return k is always 33 ordinals after Weight k. For example, Weight5 is at 22 and
                ' Return5 is at 55.
                Me.columnReturnCash = New Global.System.Data.DataColumn("ReturnCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnCash)
                Me.columnReturnBond = New Global.System.Data.DataColumn("ReturnBond", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnBond)
                Me.columnReturn0 = New Global.System.Data.DataColumn("Return0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn0)
                Me.columnReturn1 = New Global.System.Data.DataColumn("Return1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn1)
                Me.columnReturn2 = New Global.System.Data.DataColumn("Return2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn2)
                Me.columnReturn3 = New Global.System.Data.DataColumn("Return3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn3)
                Me.columnReturn4 = New Global.System.Data.DataColumn("Return4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn4)
                Me.columnReturn5 = New Global.System.Data.DataColumn("Return5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn5)
                Me.columnReturn6 = New Global.System.Data.DataColumn("Return6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn6)
                Me.columnReturn7 = New Global.System.Data.DataColumn("Return7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn7)
                Me.columnReturn8 = New Global.System.Data.DataColumn("Return8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn8)
                Me.columnReturn9 = New Global.System.Data.DataColumn("Return9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn9)
                Me.columnReturn10 = New Global.System.Data.DataColumn("Return10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn10)
                Me.columnReturn11 = New Global.System.Data.DataColumn("Return11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn11)
                Me.columnReturn12 = New Global.System.Data.DataColumn("Return12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn12)
                Me.columnReturn13 = New Global.System.Data.DataColumn("Return13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn13)
                Me.columnReturn14 = New Global.System.Data.DataColumn("Return14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn14)
                Me.columnReturn15 = New Global.System.Data.DataColumn("Return15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn15)
                Me.columnReturn16 = New Global.System.Data.DataColumn("Return16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn16)
                Me.columnReturn17 = New Global.System.Data.DataColumn("Return17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn17)
                Me.columnReturn18 = New Global.System.Data.DataColumn("Return18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn18)
                Me.columnReturn19 = New Global.System.Data.DataColumn("Return19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn19)
                Me.columnReturn20 = New Global.System.Data.DataColumn("Return20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn20)
                Me.columnReturn21 = New Global.System.Data.DataColumn("Return21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn21)
                Me.columnReturn22 = New Global.System.Data.DataColumn("Return22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn22)
                Me.columnReturn23 = New Global.System.Data.DataColumn("Return23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn23)
                Me.columnReturn24 = New Global.System.Data.DataColumn("Return24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn24)
                Me.columnReturn25 = New Global.System.Data.DataColumn("Return25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn25)
                Me.columnReturn26 = New Global.System.Data.DataColumn("Return26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn26)
                Me.columnReturn27 = New Global.System.Data.DataColumn("Return27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn27)
                Me.columnReturn28 = New Global.System.Data.DataColumn("Return28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn28)
                Me.columnReturn29 = New Global.System.Data.DataColumn("Return29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn29)
                Me.columnReturn30 = New Global.System.Data.DataColumn("Return30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn30)
                ' Passing True makes this unique constraint the table's primary key on (BizDate,
                ' qFundCode). Rows can then be looked up with Rows.Find on that pair. Adding a
                ' second row with the same date and fund code raises a ConstraintException. A row
                ' with the same code on a different date is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
                ' Every one of the 81 columns is set to reject DBNull, and none is given a default
                ' value. A new row must therefore have each date, code, amount, weight and return
                ' assigned before it is added, or the add fails with a NoNullAllowedException.
                Me.columnBizDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes longer than 19 characters are rejected when assigned. A 19-character
                ' code is accepted, and a 20-character code raises an ArgumentException.
                Me.columnqFundCode.MaxLength = 19
                Me.columnFundVal.AllowDBNull = false
                Me.columnEquityVal.AllowDBNull = false
                Me.columnCashVal.AllowDBNull = false
                Me.columnBondVal.AllowDBNull = false
                Me.columnLiquid.AllowDBNull = false
                Me.columnFundPL.AllowDBNull = false
                Me.columnFundReturn.AllowDBNull = false
                Me.columnMgrFee.AllowDBNull = false
                Me.columnOtherExp.AllowDBNull = false
                Me.columnNetRtn.AllowDBNull = false
                Me.columnForeignInv.AllowDBNull = false
                Me.columnForeignPL.AllowDBNull = false
                Me.columnFXGains.AllowDBNull = false
                Me.columnWeightCash.AllowDBNull = false
                Me.columnWeightBond.AllowDBNull = false
                Me.columnWeight0.AllowDBNull = false
                Me.columnWeight1.AllowDBNull = false
                Me.columnWeight2.AllowDBNull = false
                Me.columnWeight3.AllowDBNull = false
                Me.columnWeight4.AllowDBNull = false
                Me.columnWeight5.AllowDBNull = false
                Me.columnWeight6.AllowDBNull = false
                Me.columnWeight7.AllowDBNull = false
                Me.columnWeight8.AllowDBNull = false
                Me.columnWeight9.AllowDBNull = false
                Me.columnWeight10.AllowDBNull = false
                Me.columnWeight11.AllowDBNull = false
                Me.columnWeight12.AllowDBNull = false
                Me.columnWeight13.AllowDBNull = false
                Me.columnWeight14.AllowDBNull = false
                Me.columnWeight15.AllowDBNull = false
                Me.columnWeight16.AllowDBNull = false
                Me.columnWeight17.AllowDBNull = false
                Me.columnWeight18.AllowDBNull = false
                Me.columnWeight19.AllowDBNull = false
                Me.columnWeight20.AllowDBNull = false
                Me.columnWeight21.AllowDBNull = false
                Me.columnWeight22.AllowDBNull = false
                Me.columnWeight23.AllowDBNull = false
                Me.columnWeight24.AllowDBNull = false
                Me.columnWeight25.AllowDBNull = false
                Me.columnWeight26.AllowDBNull = false
                Me.columnWeight27.AllowDBNull = false
                Me.columnWeight28.AllowDBNull = false
                Me.columnWeight29.AllowDBNull = false
                Me.columnWeight30.AllowDBNull = false
                Me.columnReturnCash.AllowDBNull = false
                Me.columnReturnBond.AllowDBNull = false
                Me.columnReturn0.AllowDBNull = false
                Me.columnReturn1.AllowDBNull = false
                Me.columnReturn2.AllowDBNull = false
                Me.columnReturn3.AllowDBNull = false
                Me.columnReturn4.AllowDBNull = false
                Me.columnReturn5.AllowDBNull = false
                Me.columnReturn6.AllowDBNull = false
                Me.columnReturn7.AllowDBNull = false
                Me.columnReturn8.AllowDBNull = false
                Me.columnReturn9.AllowDBNull = false
                Me.columnReturn10.AllowDBNull = false
                Me.columnReturn11.AllowDBNull = false
                Me.columnReturn12.AllowDBNull = false
                Me.columnReturn13.AllowDBNull = false
                Me.columnReturn14.AllowDBNull = false
                Me.columnReturn15.AllowDBNull = false
                Me.columnReturn16.AllowDBNull = false
                Me.columnReturn17.AllowDBNull = false
                Me.columnReturn18.AllowDBNull = false
                Me.columnReturn19.AllowDBNull = false
                Me.columnReturn20.AllowDBNull = false
                Me.columnReturn21.AllowDBNull = false
                Me.columnReturn22.AllowDBNull = false
                Me.columnReturn23.AllowDBNull = false
                Me.columnReturn24.AllowDBNull = false
                Me.columnReturn25.AllowDBNull = false
                Me.columnReturn26.AllowDBNull = false
                Me.columnReturn27.AllowDBNull = false
                Me.columnReturn28.AllowDBNull = false
                Me.columnReturn29.AllowDBNull = false
                Me.columnReturn30.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already carries this table's 81-column schema. It is not
            ''' in Rows until it is added, so the key and null rules apply only at that point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
                ' The cast holds because NewRowFromBuilder below always creates a
                ' LorvoVexAttributionWrkRow.
                Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, including from NewRow
            ''' and while loading data. Returning the typed row here is what lets every row in this
            ''' table be cast to LorvoVexAttributionWrkRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexAttributionWrkRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, so that code creating row arrays
            ''' for this table uses LorvoVexAttributionWrkRow rather than plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers see the change before
            ''' the typed event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached. This skips
                ' building the event-args object when nobody listens.
                If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row holds because every row of this table is built by
                    ' NewRowFromBuilder. The action, such as Add or Change, is passed on
                    ' unchanged.
                    RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. Calling the base first keeps untyped RowChanging
            ''' handlers ahead of the typed one, and either kind may throw to stop the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexAttributionWrkRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is deleted. The row object is still passed, but for an added row
            ''' that has been deleted its values may no longer be readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, with the row still intact. The base handler runs first and
            ''' the typed handler second.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it deleted. No
            ''' Deleted row state is kept for a later update to see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table during XML serialization. It returns a
            ''' complex type and, as a side effect, makes sure the whole DataSet schema is present
            ''' in xs. A fresh DsProGenBo is created on each call only to read its Namespace and
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from zero to unbounded (Decimal.MaxValue), and lax processing validates them
                ' only when a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' No MaxOccurs is set, so the schema object's own default applies.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed-value attributes tie the returned type to this DataSet's namespace
                ' and to the table class name. A reader can then map the XML back to
                ' LorvoVexAttributionWrkDataTable.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is compared against schemas already in xs with the same
                ' target namespace. The goal is to avoid adding a duplicate when this method is
                ' called for several tables of the same DataSet.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers hold serialized schemas. s1 keeps the DataSet schema,
                    ' and s2 is reused for each candidate already in the set.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resetting s2 to zero length before each write stops bytes from the
                            ' previous candidate from staying in the buffer. Without it, the
                            ' length comparison would be made against accumulated output.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates whose serialized length equals that of the DataSet
                            ' schema are compared byte by byte. For example, if s1 is 1,200 bytes
                            ' and a candidate is 1,180 bytes, that candidate is skipped without
                            ' reading either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step. The loop stops at the end of s1 or
                                ' at the first unequal byte pair, and that read has already moved
                                ' the position past the unequal byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as
                                ' already present, and the type is returned without adding the
                                ' schema again. For example, if a mismatch is found at byte 40 of
                                ' 1,200, the position is 41 and the search moves on to the next
                                ' candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every way out, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace, or when none of those
                ' schemas matched. The DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTotFVByFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTotFVByFundRow)
            
            ''' <summary>
            ''' Builds an empty standalone table. TableName is set before initialization, and
            ''' InitClass runs between BeginInit and EndInit, so its setup counts as initialization
            ''' rather than as ordinary edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pGetTotFVByFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table that takes its settings from an existing table. The table passed in
            ''' must belong to a DataSet, because its DataSet's settings are read for comparison.
            ''' Only settings are copied here, not columns or rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table differs from its DataSet. A
                ' table that matched its DataSet keeps this table's own setting instead of fixing
                ' a copied value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, a table on "en-GB"
                ' inside a DataSet on "en-US" passes its locale on, while matching names leave the
                ' locale alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule as CaseSensitive and Locale: it is copied only
                ' when the source table overrides its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison, so they always
                ' match the source table.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is read back. The base constructor restores the table
            ''' from info first, and InitVars runs only after that. InitClass is not called here, so
            ''' the columns come from the serialized data rather than being built again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object itself, not a value. It can be used to index any row of
            ''' this table without looking the column up by name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the TotFaceValue column field, to be used the same way as the qFundCode
            ''' accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the TotCostFC column field, to be used the same way as the other column
            ''' accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked deleted that are still in the
            ''' collection. Browsable(false) hides this property from design-time property grids.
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
            ''' Gives typed access by position, from 0 to Count - 1. An index outside that range
            ''' makes the underlying Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
                Get
                    ' The cast to pGetTotFVByFundRow assumes the rows in Rows were created as that
                    ' type. A row of any other type makes it throw an InvalidCastException.
                    Return CType(Me.Rows(index),pGetTotFVByFundRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
