' Defines part of a typed DataSet: the column layout of one table made of a date, a fund code,
' monetary totals and parallel weight and return columns, plus that table's row factory, change
' events and XML schema hook, and the opening members of a second three-column table. Typed rows
' come from NewRowFromBuilder, so every typed accessor and event handler can cast DataRow to the
' typed row. The base DataTable events always fire first, and the typed events are raised only
' when someone has subscribed. The second table's parameterless constructor runs InitClass between
' BeginInit and EndInit, and the serialization constructor restores columns from the stream and
' only then calls InitVars.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Adds every column in a fixed order, so each column's ordinal is its position in this
            ''' list (BizDate is 0, qFundCode is 1, FundVal is 2), and XML written from the table
            ''' lists elements in the same order. Reordering these calls changes ordinals and any
            ''' index-based access; the key and null rules below must come after the columns exist,
            ''' because they reference the column fields assigned here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row in
                ' XML, not as an attribute; Nothing as the namespace leaves the column in the
                ' table's namespace.
                Me.columnBizDate = New DataColumn("BizDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBizDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Monetary amounts use Decimal, which keeps base-10 sums exact: 0.1 + 0.2 gives
                ' exactly 0.3 in Decimal but 0.30000000000000004 in Double, so totals compared or
                ' summed across rows stay reconcilable.
                Me.columnFundVal = New DataColumn("FundVal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundVal)
                Me.columnEquityVal = New DataColumn("EquityVal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityVal)
                Me.columnCashVal = New DataColumn("CashVal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashVal)
                Me.columnBondVal = New DataColumn("BondVal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondVal)
                Me.columnLiquid = New DataColumn("Liquid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquid)
                Me.columnFundPL = New DataColumn("FundPL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPL)
                Me.columnFundReturn = New DataColumn("FundReturn", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundReturn)
                Me.columnMgrFee = New DataColumn("MgrFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgrFee)
                Me.columnOtherExp = New DataColumn("OtherExp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherExp)
                Me.columnNetRtn = New DataColumn("NetRtn", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetRtn)
                Me.columnForeignInv = New DataColumn("ForeignInv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignInv)
                Me.columnForeignPL = New DataColumn("ForeignPL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignPL)
                Me.columnFXGains = New DataColumn("FXGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGains)
                ' Weights are Double, not Decimal: a cash weight, a bond weight and 31 numbered
                ' weights Weight0 through Weight30, each one a separate column rather than a
                ' repeating child table, so a row always carries all 33 weight values.
                Me.columnWeightCash = New DataColumn("WeightCash", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeightCash)
                Me.columnWeightBond = New DataColumn("WeightBond", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeightBond)
                Me.columnWeight0 = New DataColumn("Weight0", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight0)
                Me.columnWeight1 = New DataColumn("Weight1", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight1)
                Me.columnWeight2 = New DataColumn("Weight2", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight2)
                Me.columnWeight3 = New DataColumn("Weight3", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight3)
                Me.columnWeight4 = New DataColumn("Weight4", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight4)
                Me.columnWeight5 = New DataColumn("Weight5", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight5)
                Me.columnWeight6 = New DataColumn("Weight6", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight6)
                Me.columnWeight7 = New DataColumn("Weight7", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight7)
                Me.columnWeight8 = New DataColumn("Weight8", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight8)
                Me.columnWeight9 = New DataColumn("Weight9", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight9)
                Me.columnWeight10 = New DataColumn("Weight10", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight10)
                Me.columnWeight11 = New DataColumn("Weight11", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight11)
                Me.columnWeight12 = New DataColumn("Weight12", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight12)
                Me.columnWeight13 = New DataColumn("Weight13", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight13)
                Me.columnWeight14 = New DataColumn("Weight14", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight14)
                Me.columnWeight15 = New DataColumn("Weight15", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight15)
                Me.columnWeight16 = New DataColumn("Weight16", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight16)
                Me.columnWeight17 = New DataColumn("Weight17", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight17)
                Me.columnWeight18 = New DataColumn("Weight18", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight18)
                Me.columnWeight19 = New DataColumn("Weight19", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight19)
                Me.columnWeight20 = New DataColumn("Weight20", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight20)
                Me.columnWeight21 = New DataColumn("Weight21", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight21)
                Me.columnWeight22 = New DataColumn("Weight22", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight22)
                Me.columnWeight23 = New DataColumn("Weight23", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight23)
                Me.columnWeight24 = New DataColumn("Weight24", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight24)
                Me.columnWeight25 = New DataColumn("Weight25", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight25)
                Me.columnWeight26 = New DataColumn("Weight26", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight26)
                Me.columnWeight27 = New DataColumn("Weight27", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight27)
                Me.columnWeight28 = New DataColumn("Weight28", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight28)
                Me.columnWeight29 = New DataColumn("Weight29", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight29)
                Me.columnWeight30 = New DataColumn("Weight30", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight30)
                ' The return columns mirror the weight columns one for one: ReturnCash pairs with
                ' WeightCash, ReturnBond with WeightBond, and ReturnN with WeightN for N from 0 to
                ' 30, 33 columns in all, also Double.
                Me.columnReturnCash = New DataColumn("ReturnCash", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnCash)
                Me.columnReturnBond = New DataColumn("ReturnBond", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnBond)
                Me.columnReturn0 = New DataColumn("Return0", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn0)
                Me.columnReturn1 = New DataColumn("Return1", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn1)
                Me.columnReturn2 = New DataColumn("Return2", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn2)
                Me.columnReturn3 = New DataColumn("Return3", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn3)
                Me.columnReturn4 = New DataColumn("Return4", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn4)
                Me.columnReturn5 = New DataColumn("Return5", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn5)
                Me.columnReturn6 = New DataColumn("Return6", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn6)
                Me.columnReturn7 = New DataColumn("Return7", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn7)
                Me.columnReturn8 = New DataColumn("Return8", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn8)
                Me.columnReturn9 = New DataColumn("Return9", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn9)
                Me.columnReturn10 = New DataColumn("Return10", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn10)
                Me.columnReturn11 = New DataColumn("Return11", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn11)
                Me.columnReturn12 = New DataColumn("Return12", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn12)
                Me.columnReturn13 = New DataColumn("Return13", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn13)
                Me.columnReturn14 = New DataColumn("Return14", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn14)
                Me.columnReturn15 = New DataColumn("Return15", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn15)
                Me.columnReturn16 = New DataColumn("Return16", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn16)
                Me.columnReturn17 = New DataColumn("Return17", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn17)
                Me.columnReturn18 = New DataColumn("Return18", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn18)
                Me.columnReturn19 = New DataColumn("Return19", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn19)
                Me.columnReturn20 = New DataColumn("Return20", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn20)
                Me.columnReturn21 = New DataColumn("Return21", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn21)
                Me.columnReturn22 = New DataColumn("Return22", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn22)
                Me.columnReturn23 = New DataColumn("Return23", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn23)
                Me.columnReturn24 = New DataColumn("Return24", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn24)
                Me.columnReturn25 = New DataColumn("Return25", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn25)
                Me.columnReturn26 = New DataColumn("Return26", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn26)
                Me.columnReturn27 = New DataColumn("Return27", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn27)
                Me.columnReturn28 = New DataColumn("Return28", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn28)
                Me.columnReturn29 = New DataColumn("Return29", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn29)
                Me.columnReturn30 = New DataColumn("Return30", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn30)
                ' The composite unique constraint on BizDate and qFundCode is created with
                ' isPrimaryKey True, so it also becomes the table's PrimaryKey. Adding a second
                ' row with the same date and fund code throws a ConstraintException, and Rows.Find
                ' takes the two values in this order, date then code.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
                ' Key columns must be non-null because the primary key above rejects DBNull;
                ' without this a row could slip in with an unset date.
                Me.columnBizDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength is enforced on assignment: setting qFundCode to a 20-character string
                ' throws an ArgumentException, while 19 characters or fewer are accepted.
                Me.columnqFundCode.MaxLength = 19
                ' Every remaining column, from FundVal through Return30, is also non-nullable, and
                ' none is given a DefaultValue. A new row therefore needs all its columns assigned
                ' before Rows.Add; one left unset stays DBNull and the add throws
                ' NoNullAllowedException.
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
            ''' Returns a detached row with this table's schema. It is not in Rows until passed to
            ''' Rows.Add, and because all columns are non-nullable, every field must be set before
            ''' that call succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
                ' NewRow goes through NewRowFromBuilder, which builds the typed row, so this cast
                ' does not fail for rows of this table.
                Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow creates its rows through this method, which is why the cast to the typed
                ' row in NewLorvoVexAttributionWrkRow holds.
                Return New LorvoVexAttributionWrkRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it allocates row arrays, so arrays it hands back,
            ''' such as results of Select, hold typed rows and can be cast to
            ''' LorvoVexAttributionWrkRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been committed, whether from an add, a field edit or
            ''' accepting or rejecting changes; e.Action tells which.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event always
                ' see the change before the typed event handlers do.
                MyBase.OnRowChanged(e)
                ' In Visual Basic, LorvoVexAttributionWrkRowChangedEvent is the hidden delegate
                ' field behind the event; it is Nothing when no handler is attached, so the typed
                ' wrapper object is only allocated when someone is listening.
                If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. An exception thrown by a handler here, typed or
            ''' untyped, propagates out of the edit or add and the change is not applied, which
            ''' makes this the place to veto a row.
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
            ''' Fires after a row has been marked deleted. A handler can read e.Row, but its current
            ''' values can no longer be read, since a deleted row raises
            ''' DeletedRowInaccessibleException on current-version access.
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
            ''' Fires before a delete takes effect, while the row's current values are still
            ''' readable; throwing from a handler stops the delete.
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
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no deletion stays recorded for a later DataAdapter update; call Delete on the row
            ''' when the removal must be persisted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema for this table when it is serialized on its own, as named by
            ''' an XmlSchemaProviderAttribute. It returns a complex type describing the content, and
            ''' makes sure the whole DataSet's schema is present in xs, adding it only when no
            ''' matching schema with the same target namespace is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema; it is not connected to whatever table is being written.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' zero up to unbounded, since Decimal.MaxValue is how MaxOccurs represents
                ' unbounded; Lax validates them only where a schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second wildcard requires at least one element in the diffgram namespace, the
                ' format in which DataSet row data and row states are written.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the DataSet namespace and the table type name, so a
                ' reader of the schema can tell which typed table the content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If xs has nothing under this target namespace, the comparison block is skipped
                ' and the schema is simply added below.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, then each schema already in xs
                        ' under the same target namespace is written to s2 and compared byte by
                        ' byte against it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused across candidates, so it is truncated before each
                            ' write; without SetLength(0) a shorter schema would leave trailing
                            ' bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of different length are skipped without reading a byte: a
                            ' 500-byte s1 against a 480-byte candidate moves straight on to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams start at position 0 and each ReadByte advances one
                                ' of them, so they move in step; the loop stops at the end of s1
                                ' or at the first pair of unequal bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schema is already in
                                ' xs, so the type is returned and dsSchema is not added a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched, or when the namespace was absent from
                ' xs altogether.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTotFVByFundDataTable
            Inherits TypedTableBase(Of pGetTotFVByFundRow)
            
            ''' <summary>
            ''' Holds the column objects this table creates, exposed through the read-only ...Column
            ''' properties so callers can refer to columns without looking them up by name.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnTotFaceValue As DataColumn
            
            Private columnTotCostFC As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the table stays in initialization while
            ''' its columns and settings are added and finishes setup only once InitClass has
            ''' returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass, which gives the table the name
                ' "pGetTotFVByFund" that the DataSet and XML serialization use.
                Me.TableName = "pGetTotFVByFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' table must belong to a DataSet, since table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise this table keeps inheriting the value
                ' from whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names via ToString, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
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
            ''' Deserialization path: the base constructor rebuilds the columns, constraints and
            ''' rows from info, so InitClass must not run here or the columns would be added twice;
            ''' InitVars runs after the base call, once those columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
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
            ''' Rows.Count includes rows marked Deleted until AcceptChanges is called, so after one
            ''' of three rows is deleted this still returns 3.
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
            ''' Indexes the Rows collection directly, so index 0 is the first row in storage order,
            ''' rows in the Deleted state are returned too, and an index at or past Count throws
            ''' IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
                Get
                    Return CType(Me.Rows(index),pGetTotFVByFundRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
