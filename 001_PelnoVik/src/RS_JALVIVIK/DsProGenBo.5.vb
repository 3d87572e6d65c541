' Defines the column layout and row plumbing for a typed data table keyed by a business date and a
' fund code, plus the public surface of a second typed table holding per-fund totals. For the
' first table, InitClass builds every column and constraint. Row creation then flows from NewRow
' into NewRowFromBuilder, so each row is the typed class, and the base row-change hooks re-raise
' each change as a typed event. GetTypedTableSchema describes the table for XML schema export and
' adds the owning dataset's schema to the caller's schema set unless its comparison finds a
' matching copy already there. The second table offers constructors for fresh, copied and
' deserialized instances, along with column accessors, a typed indexer and typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Builds all columns in a fixed order and then applies the key and null rules. The
            ''' order of the Add calls sets each column's ordinal, so code that fills or reads rows
            ''' by position, such as ItemArray, depends on it. Every column uses
            ''' MappingType.Element, so in XML each value is written as a child element rather than
            ''' an attribute. Columns are added before the constraint below because the constraint
            ''' needs both key columns to already belong to the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' BizDate and qFundCode come first because together they form the primary key that
                ' is set up once all columns exist.
                Me.columnBizDate = New DataColumn("BizDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBizDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' The fund-level amounts from FundVal through FXGains are Decimal, which keeps
                ' exact decimal arithmetic for these values; the weight and return columns further
                ' down use Double instead.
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
                ' WeightCash and WeightBond precede the numbered weights, giving 33 weight columns
                ' in all: two named ones plus Weight0 through Weight30.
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
                Me.columnReturnCash = New DataColumn("ReturnCash", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnCash)
                Me.columnReturnBond = New DataColumn("ReturnBond", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnBond)
                ' The numbered returns use the same 0 through 30 numbering as the weights and are
                ' preceded by ReturnCash and ReturnBond, so the return series has the same shape
                ' and relative order as the weight series.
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
                ' Passing true makes this unique constraint the table's primary key, so rows are
                ' identified by the pair (BizDate, qFundCode). Rows.Find must be given both values
                ' in that order, and adding a second row for the same date and fund raises a
                ' ConstraintException. Two rows with the same date but different fund codes, or
                ' with the same fund on different dates, are both accepted.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
                Me.columnBizDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode values are limited to 19 characters; setting a longer string on a row
                ' raises an exception instead of truncating the value.
                Me.columnqFundCode.MaxLength = 19
                ' No column here gets a DefaultValue, so every column starts as DBNull in a new
                ' row. Each of these value, weight and return columns must be assigned before the
                ' row is added to the table, or the add fails with a NoNullAllowedException.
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
                ' The 33 weight columns and the 33 return columns below are all required. A caller
                ' with no figure for a slot must still store an explicit value, such as zero,
                ' before adding the row.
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
            ''' Returns a new detached row with this table's columns. It is not part of Rows until
            ''' it is passed to Rows.Add, and the non-nullable columns must be filled first. Calling
            ''' this without adding the result leaves the table unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
                Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override makes NewRow produce the typed row. Without it, the cast in
                ' NewLorvoVexAttributionWrkRow would fail.
                Return New LorvoVexAttributionWrkRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it builds row
            ''' arrays, such as the ones returned by Select, so those arrays hold the typed row
            ''' type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first, so plain RowChanged subscribers see the change before
            ''' the typed event fires. The cast to the typed row holds because rows of this table
            ''' are created through NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' LorvoVexAttributionWrkRowChangedEvent is the delegate field VB creates for the
                ' event. It is Nothing when no handler is attached, and in that case the event
                ' argument is not allocated.
                If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                    ' The new argument pairs the typed row with the original e.Action, so typed
                    ' handlers see the same DataRowAction as the base event.
                    RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is committed, with e.Action telling handlers what is being
            ''' done to the row. An exception thrown by a typed handler propagates to the code that
            ''' made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexAttributionWrkRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' A row that existed before the last AcceptChanges is in the Deleted state here.
            ''' Handlers can read its values only through DataRowVersion.Original, because plain
            ''' reads raise DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row still holds its current values, so typed handlers can inspect
            ''' the data that is about to be removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the deletion at once, so the row leaves the
            ''' table without being kept as a pending deletion, and a later data adapter update does
            ''' not see it. By contrast, calling row.Delete keeps the row as a pending deletion
            ''' until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that represents this table on export. The sequence allows
            ''' any number of elements from the XML Schema namespace, followed by one required
            ''' element from the diffgram namespace, both processed laxly, which fits an inline
            ''' schema followed by a diffgram of the data. The two fixed attributes record the
            ''' dataset namespace and this table's type name so that a reader can map the content
            ''' back to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is created on each call only to supply the namespace and
                ' the serializable schema used below.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded
                ' maxOccurs; any2 keeps the default maximum of one.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When xs already has schemas under the dataset's target namespace, each one is
                ' written out and compared with the dataset schema. On a match the method returns
                ' early and leaves xs unchanged; otherwise, including when the namespace is
                ' absent, the schema is added before returning.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema, written once. s2 is reused for each candidate,
                    ' and SetLength(0) clears the previous candidate before the next one is
                    ' written.
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are skipped without reading, and
                            ' only equal-length pairs go through the byte loop. For example, a
                            ' 2,000-byte candidate against a 2,000-byte dataset schema is compared
                            ' byte by byte, while a 1,999-byte candidate is passed over.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance in step while their bytes agree. The loop
                                ' ends at the first disagreeing byte or when s1 is exhausted, and
                                ' the position check below treats reaching the end of s1 as a
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit path, including the early Return
                        ' inside the loop and any exception raised while a schema is being
                        ' written.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no candidate matched. The
                ' returned type is the same either way; only the contents of xs differ.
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
            Inherits TypedTableBase(Of pGetTotFVByFundRow)
            
            ''' <summary>
            ''' Creates an empty table named pGetTotFVByFund. InitClass runs between BeginInit and
            ''' EndInit, so the column setup happens inside one initialization bracket.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name set here is the name used for lookups in a dataset's Tables
                ' collection and for the table element in XML output.
                Me.TableName = "pGetTotFVByFund"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but copies none of its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when the source table
            ''' differs from its dataset, so values it shares with the dataset are left unset here.
            ''' Prefix and MinimumCapacity are copied unconditionally. The source table must belong
            ''' to a DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture name, so two distinct CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info, and InitVars runs after it. InitClass is not called here, so no columns are
            ''' created a second time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the cached DataColumn fields, so callers can address
            ''' columns without string names. Each one returns Nothing if it is read before its
            ''' field has been assigned.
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
            Public ReadOnly Property TotFaceValueColumn() As DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted but not yet accepted, so this count can be
            ''' larger than the number of live rows. Browsable(false) keeps the property out of
            ''' designer property grids.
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
            ''' Casts the base row to the typed row. An index outside 0 to Count - 1 throws, and
            ''' deleted rows are returned like any other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
                Get
                    Return CType(Me.Rows(index),pGetTotFVByFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are typed counterparts of the base row events. Subscribers attach handlers of
            ''' type pGetTotFVByFundRowChangeEventHandler instead of the general
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
