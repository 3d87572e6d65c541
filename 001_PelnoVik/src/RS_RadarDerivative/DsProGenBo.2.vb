' Defines two strongly typed tables nested inside the DsProGenBo DataSet, each giving callers
' typed rows, typed column accessors and typed row events over the plain DataTable machinery.
' LorvoVexAttributionWrkDataTable builds a fixed 81-column schema: a date and a fund code that
' together form the primary key, thirteen Decimal amount columns, and two parallel blocks of 33
' Double columns (cash, bond, then slots 0 to 30) for weights and returns. Its row-event overrides
' first let the base DataTable notify ordinary listeners, then re-raise the change as a typed
' event. GetTypedTableSchema describes the table to XML serialization and registers the DataSet's
' schema in the caller's schema set. pGetTotFVByFundDataTable holds three columns and sets up its
' name and initialization in its constructors.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LorvoVexAttributionWrkDataTable
        Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
        
        ''' <summary>
        ''' Builds the whole schema in one pass. Columns are added in a fixed order, so their
        ''' ordinals are fixed too: BizDate is 0, qFundCode 1, FundVal through FXGains 2 to 14, the
        ''' weight block 15 to 47 and the return block 48 to 80. The key constraint and the
        ''' nullability rules are applied only after every column exists, because they refer to the
        ''' column objects created here. Changing this order moves every later ordinal and the
        ''' element order in XML output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes the value as a child element rather than an attribute
            ' when the table is saved as XML; every column here uses it.
            Me.columnBizDate = New DataColumn("BizDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDate)
            ' Fund code text; its length is capped further down.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' The thirteen amount columns from FundVal to FXGains are Decimal, which keeps exact
            ' base-10 digits, while the weight and return columns below are Double.
            Me.columnFundVal = New DataColumn("FundVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundVal)
            Me.columnEquityVal = New DataColumn("EquityVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityVal)
            Me.columnCashVal = New DataColumn("CashVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashVal)
            Me.columnBondVal = New DataColumn("BondVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondVal)
            Me.columnLiquid = New DataColumn("Liquid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquid)
            Me.columnFundPL = New DataColumn("FundPL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPL)
            Me.columnFundReturn = New DataColumn("FundReturn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundReturn)
            Me.columnMgrFee = New DataColumn("MgrFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgrFee)
            Me.columnOtherExp = New DataColumn("OtherExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherExp)
            Me.columnNetRtn = New DataColumn("NetRtn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetRtn)
            Me.columnForeignInv = New DataColumn("ForeignInv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignInv)
            Me.columnForeignPL = New DataColumn("ForeignPL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignPL)
            Me.columnFXGains = New DataColumn("FXGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXGains)
            ' Weight block: WeightCash at ordinal 15, WeightBond at 16, then Weight0 to Weight30
            ' at 17 to 47, so WeightN sits at ordinal 17 + N.
            Me.columnWeightCash = New DataColumn("WeightCash", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightCash)
            Me.columnWeightBond = New DataColumn("WeightBond", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBond)
            Me.columnWeight0 = New DataColumn("Weight0", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight0)
            Me.columnWeight1 = New DataColumn("Weight1", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight1)
            Me.columnWeight2 = New DataColumn("Weight2", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight2)
            Me.columnWeight3 = New DataColumn("Weight3", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight3)
            Me.columnWeight4 = New DataColumn("Weight4", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight4)
            Me.columnWeight5 = New DataColumn("Weight5", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight5)
            Me.columnWeight6 = New DataColumn("Weight6", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight6)
            Me.columnWeight7 = New DataColumn("Weight7", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight7)
            Me.columnWeight8 = New DataColumn("Weight8", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight8)
            Me.columnWeight9 = New DataColumn("Weight9", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight9)
            Me.columnWeight10 = New DataColumn("Weight10", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight10)
            Me.columnWeight11 = New DataColumn("Weight11", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight11)
            Me.columnWeight12 = New DataColumn("Weight12", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight12)
            Me.columnWeight13 = New DataColumn("Weight13", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight13)
            Me.columnWeight14 = New DataColumn("Weight14", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight14)
            Me.columnWeight15 = New DataColumn("Weight15", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight15)
            Me.columnWeight16 = New DataColumn("Weight16", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight16)
            Me.columnWeight17 = New DataColumn("Weight17", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight17)
            Me.columnWeight18 = New DataColumn("Weight18", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight18)
            Me.columnWeight19 = New DataColumn("Weight19", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight19)
            Me.columnWeight20 = New DataColumn("Weight20", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight20)
            Me.columnWeight21 = New DataColumn("Weight21", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight21)
            Me.columnWeight22 = New DataColumn("Weight22", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight22)
            Me.columnWeight23 = New DataColumn("Weight23", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight23)
            Me.columnWeight24 = New DataColumn("Weight24", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight24)
            Me.columnWeight25 = New DataColumn("Weight25", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight25)
            Me.columnWeight26 = New DataColumn("Weight26", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight26)
            Me.columnWeight27 = New DataColumn("Weight27", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight27)
            Me.columnWeight28 = New DataColumn("Weight28", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight28)
            Me.columnWeight29 = New DataColumn("Weight29", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight29)
            Me.columnWeight30 = New DataColumn("Weight30", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight30)
            ' The return block repeats the weight block's layout 33 ordinals later: ReturnCash is
            ' 48, ReturnBond 49 and ReturnN is 50 + N. For example, Weight5 is at 22 and its
            ' matching Return5 is at 55.
            Me.columnReturnCash = New DataColumn("ReturnCash", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnCash)
            Me.columnReturnBond = New DataColumn("ReturnBond", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnBond)
            Me.columnReturn0 = New DataColumn("Return0", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn0)
            Me.columnReturn1 = New DataColumn("Return1", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn1)
            Me.columnReturn2 = New DataColumn("Return2", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn2)
            Me.columnReturn3 = New DataColumn("Return3", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn3)
            Me.columnReturn4 = New DataColumn("Return4", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn4)
            Me.columnReturn5 = New DataColumn("Return5", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn5)
            Me.columnReturn6 = New DataColumn("Return6", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn6)
            Me.columnReturn7 = New DataColumn("Return7", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn7)
            Me.columnReturn8 = New DataColumn("Return8", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn8)
            Me.columnReturn9 = New DataColumn("Return9", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn9)
            Me.columnReturn10 = New DataColumn("Return10", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn10)
            Me.columnReturn11 = New DataColumn("Return11", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn11)
            Me.columnReturn12 = New DataColumn("Return12", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn12)
            Me.columnReturn13 = New DataColumn("Return13", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn13)
            Me.columnReturn14 = New DataColumn("Return14", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn14)
            Me.columnReturn15 = New DataColumn("Return15", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn15)
            Me.columnReturn16 = New DataColumn("Return16", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn16)
            Me.columnReturn17 = New DataColumn("Return17", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn17)
            Me.columnReturn18 = New DataColumn("Return18", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn18)
            Me.columnReturn19 = New DataColumn("Return19", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn19)
            Me.columnReturn20 = New DataColumn("Return20", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn20)
            Me.columnReturn21 = New DataColumn("Return21", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn21)
            Me.columnReturn22 = New DataColumn("Return22", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn22)
            Me.columnReturn23 = New DataColumn("Return23", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn23)
            Me.columnReturn24 = New DataColumn("Return24", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn24)
            Me.columnReturn25 = New DataColumn("Return25", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn25)
            Me.columnReturn26 = New DataColumn("Return26", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn26)
            Me.columnReturn27 = New DataColumn("Return27", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn27)
            Me.columnReturn28 = New DataColumn("Return28", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn28)
            Me.columnReturn29 = New DataColumn("Return29", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn29)
            Me.columnReturn30 = New DataColumn("Return30", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn30)
            ' The final True makes (BizDate, qFundCode) the table's primary key. One fund may
            ' appear on many dates and many funds on one date, but a second row with the same date
            ' and fund code fails the constraint when it is added. Rows.Find on this table takes
            ' both values, date first.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
            ' Every column in this table refuses DBNull. A new row starts with DBNull in each
            ' column that has no default, so all 81 values must be set before Rows.Add, or the add
            ' fails.
            Me.columnBizDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' A fund code longer than 19 characters is rejected when it is assigned to the column,
            ' not truncated.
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
            ' The weight and return columns are non-null as well, so an unused slot must hold an
            ' explicit number such as 0 rather than being left empty.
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
        ''' Returns a detached row that already has this table's columns but is not yet in Rows; it
        ''' joins the table only through Rows.Add. Until its values are filled in it still holds
        ''' DBNull, which the non-null columns reject on add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
            Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates passes through here, whether it comes from NewRow, from
            ' Rows.Add with values or from loading XML. All rows are therefore
            ' LorvoVexAttributionWrkRow, which the casts in NewLorvoVexAttributionWrkRow and the row
            ' event overrides depend on.
            Return New LorvoVexAttributionWrkRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it wherever it needs the table's
        ''' concrete row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexAttributionWrkRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so ordinary RowChanged listeners run before the typed event.
        ''' The typed event arguments are built only when at least one handler is attached. e.Action
        ''' tells handlers whether the row was added, changed, committed or rolled back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change takes effect, so handlers still see the row's earlier values. An
        ''' exception thrown from a handler propagates to the code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexAttributionWrkRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires, the row is marked Deleted. Reading its current values then
        ''' throws, so handlers must ask for DataRowVersion.Original to see what was removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexAttributionWrkRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still intact, so handlers can read its current values normally.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexAttributionWrkRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table with no
        ''' Deleted state left behind, unlike calling Delete on the row, which keeps it as a pending
        ''' deletion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Tells XML serialization what this table looks like. It returns a complex type made of a
        ''' sequence of schema elements followed by a diffgram element, plus two fixed attributes
        ''' naming the DataSet namespace and this table type. As a side effect, it makes sure the
        ''' DataSet's own schema is present in xs. It adds that schema only when xs does not already
        ''' hold a byte-for-byte identical one for the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows zero or more elements from the XML Schema namespace, which is where an inline
            ' schema goes. Decimal.MaxValue as MaxOccurs stands for unbounded.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires the diffgram element: MinOccurs is 1, and MaxOccurs keeps its default of 1,
            ' so exactly one must appear.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' FixedValue means a document carrying any other value for this attribute does not
            ' match the type, which ties the payload to this DataSet's namespace.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Same idea for the table type name, fixed to this class's name.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check runs only when xs already has schemas for the DataSet's target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once and then compared against each existing
                    ' schema for that namespace in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' The second stream is reused for every candidate. Clearing it first stops
                        ' leftover bytes from a longer earlier schema from skewing the length
                        ' test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are required before the byte comparison, so schemas of
                        ' different sizes are skipped cheaply.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the first differing byte or the
                            ' end. ReadByte advances past the mismatching byte too. For example,
                            ' two 500-byte schemas that differ at position 120 leave s1.Position
                            ' at 121, which is not 500, so the search moves to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the schemas are identical, so the type
                            ' is returned without adding the same definitions to xs a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte. A
            ' schema that differs in any byte is added alongside those already there.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetTotFVByFundDataTable
        Inherits TypedTableBase(Of pGetTotFVByFundRow)
        
        ''' <summary>
        ''' Backing field returned by qFundCodeColumn, letting callers reach the column object
        ''' without a lookup by name.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        ''' <summary>
        ''' Backing field returned by TotFaceValueColumn.
        ''' </summary>
        Private columnTotFaceValue As DataColumn
        
        ''' <summary>
        ''' Backing field returned by TotCostFCColumn.
        ''' </summary>
        Private columnTotCostFC As DataColumn
        
        ''' <summary>
        ''' Sets the table name before column set-up, then runs InitClass between BeginInit and
        ''' EndInit, so the set-up is treated as a single initialization batch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetTotFVByFund"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing plain DataTable, but no columns or rows.
        ''' table.DataSet is read without a check, so the source table must belong to a DataSet.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from that DataSet's
        ''' values; otherwise they stay unset, so the new table follows whichever DataSet it joins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Example: if the DataSet is case-insensitive but the source table is case-sensitive,
            ' True is copied; if both are case-insensitive, nothing is set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared through ToString, which gives names such as en-US, so two
            ' cultures with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the table from info
        ''' and context first, and InitVars is called only after that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' Browsable(False) keeps the property out of designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based position in Rows, cast to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
            Get
                Return CType(Me.Rows(index),pGetTotFVByFundRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a row of this table changes; handlers receive the row already typed as
        ''' pGetTotFVByFundRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row change has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is marked deleted, while its current values are still readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after deletion, when only the row's Original values can be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
