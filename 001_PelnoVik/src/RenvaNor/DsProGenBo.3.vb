Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Builds all 81 columns in a fixed order, then applies the key and null rules. Adding,
            ''' removing or reordering a column shifts every later ordinal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column names double as the XML element names, so renaming or retyping a column
                ' changes the serialized shape of the table. BizDate keeps the default
                ' DateTimeMode. Under that mode, values are written with the sender's local offset
                ' and converted to the reader's local time.
                Me.columnBizDate = New DataColumn("BizDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' Each column is added right after it is created, so its ordinal is the number of
                ' columns added before it. BizDate is therefore ordinal 0, and row(0) reads it.
                MyBase.Columns.Add(Me.columnBizDate)
                ' qFundCode becomes ordinal 1. It is typed String and is paired with BizDate in
                ' the primary key declared after the last column, so the two key columns are the
                ' first two entries of a row's ItemArray.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' FundVal takes ordinal 2. The third constructor argument is the column
                ' expression, and passing Nothing makes this a stored column, so nothing in this
                ' table computes one amount from another.
                Me.columnFundVal = New DataColumn("FundVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundVal)
                ' MappingType.Element writes each value as a child element of the row element in
                ' DataSet XML. Switching a column to Attribute would change the document shape for
                ' anyone reading that XML.
                Me.columnEquityVal = New DataColumn("EquityVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityVal)
                ' CashVal is ordinal 4 and BondVal ordinal 5, since counting continues by one for
                ' each column added.
                Me.columnCashVal = New DataColumn("CashVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashVal)
                Me.columnBondVal = New DataColumn("BondVal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondVal)
                ' Liquid sits at ordinal 6, FundPL at 7 and FundReturn at 8.
                Me.columnLiquid = New DataColumn("Liquid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquid)
                Me.columnFundPL = New DataColumn("FundPL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPL)
                ' FundReturn is Decimal like the amounts around it, unlike ReturnCash, ReturnBond
                ' and Return0 to Return30 further down. Arithmetic that mixes it with those bucket
                ' returns needs a CDbl or CDec conversion.
                Me.columnFundReturn = New DataColumn("FundReturn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundReturn)
                ' MgrFee (9), OtherExp (10) and NetRtn (11) are stored side by side. No column
                ' carries an expression, so keeping NetRtn consistent with the other two is up to
                ' whoever fills the row.
                Me.columnMgrFee = New DataColumn("MgrFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgrFee)
                Me.columnOtherExp = New DataColumn("OtherExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherExp)
                Me.columnNetRtn = New DataColumn("NetRtn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetRtn)
                ' ForeignInv, ForeignPL and FXGains take ordinals 12 to 14. They close the block
                ' of thirteen Decimal columns that starts at ordinal 2.
                Me.columnForeignInv = New DataColumn("ForeignInv", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignInv)
                Me.columnForeignPL = New DataColumn("ForeignPL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignPL)
                ' FXGains at ordinal 14 is the last Decimal column, and the next column added
                ' starts the Double block at ordinal 15.
                Me.columnFXGains = New DataColumn("FXGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGains)
                ' Weights and returns are Double, while the money amounts above are Decimal.
                ' Values moved between the two groups need explicit conversion, and Double results
                ' should not be compared for exact equality.
                Me.columnWeightCash = New DataColumn("WeightCash", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' WeightCash is ordinal 15 and WeightBond 16. They come before the numbered
                ' buckets, which is why Weight0 starts at 17 and not at 15.
                MyBase.Columns.Add(Me.columnWeightCash)
                Me.columnWeightBond = New DataColumn("WeightBond", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeightBond)
                ' Weight0 to Weight30 are 31 buckets. Column order fixes the ordinals: Weight n
                ' sits at ItemArray index 17 + n and Return n at 50 + n. For example, Weight10 is
                ' index 27 and Return10 is index 60.
                Me.columnWeight0 = New DataColumn("Weight0", GetType(Double), Nothing, System.Data.MappingType.Element)
                ' Weight0 is ordinal 17. Code that walks the buckets can read row(17 + n), or read
                ' by name with row("Weight" & n), which stays correct even if the columns are
                ' reordered.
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
                ' Weight15 lands at ordinal 32 under the 17 + n rule.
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
                ' Weight30 is ordinal 47, the last weight bucket, so with Weight0 at 17 this block
                ' holds 31 columns.
                Me.columnWeight30 = New DataColumn("Weight30", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight30)
                ' ReturnCash (48) and ReturnBond (49) mirror WeightCash and WeightBond, so the
                ' return block repeats the weight layout shifted by 33 ordinals. For example,
                ' WeightCash at 15 pairs with ReturnCash at 48, and Weight0 at 17 pairs with
                ' Return0 at 50.
                Me.columnReturnCash = New DataColumn("ReturnCash", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnCash)
                Me.columnReturnBond = New DataColumn("ReturnBond", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnBond)
                ' Return0 is ordinal 50 and starts 31 return buckets that pair one to one with
                ' Weight0 to Weight30.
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
                ' Return15 is ordinal 65, which is Weight15's ordinal 32 plus 33.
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
                ' Return30 is ordinal 80 and is the last column. A row's ItemArray here therefore
                ' has 81 entries, indexed 0 to 80, and a value array passed to Rows.Add must not
                ' be longer than that.
                Me.columnReturn30 = New DataColumn("Return30", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturn30)
                ' The final True makes this pair the table's primary key. Rows.Find therefore
                ' takes (BizDate, qFundCode) in that order, and adding a second row for the same
                ' date and fund throws ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
                ' Every column in this table rejects DBNull. A row from NewLorvoVexAttributionWrkRow
                ' must have all 81 fields set before Rows.Add, or NoNullAllowedException is
                ' thrown.
                Me.columnBizDate.AllowDBNull = false
                ' Adding the primary-key constraint already made BizDate and qFundCode
                ' non-nullable. Setting AllowDBNull on them again states the same rule and changes
                ' nothing.
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a fund code longer than 19 characters throws an exception.
                Me.columnqFundCode.MaxLength = 19
                ' DBNull is refused for every Decimal amount. A missing figure therefore has to be
                ' stored as a real number such as 0, and code reading these columns never meets
                ' DBNull.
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
                ' WeightCash and WeightBond, like all the Double columns below, refuse DBNull as
                ' well. A row with no figure for a bucket still needs a value there, for example
                ' 0.
                Me.columnWeightCash.AllowDBNull = false
                Me.columnWeightBond.AllowDBNull = false
                ' All 31 weight buckets must be filled on every row, even where a row has nothing
                ' to record in most of them.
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
                ' ReturnCash and ReturnBond carry the same requirement as their weight
                ' counterparts.
                Me.columnReturnCash.AllowDBNull = false
                Me.columnReturnBond.AllowDBNull = false
                ' The return buckets likewise refuse DBNull, so loading source data that has
                ' missing returns fails unless the loader substitutes a value.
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
                ' With this last rule InitClass returns, and the rules set here apply from then on
                ' to every row added to or edited in the table.
                Me.columnReturn30.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' No column here sets a DefaultValue, so each field of the returned row starts as
            ''' DBNull. Reading a field through the untyped indexer before assigning it yields
            ''' DBNull rather than zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
                ' NewRow returns a detached row that already carries this table's schema. It joins
                ' the table only through Rows.Add.
                Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' DataTable supplies the builder, and the builder can only be handed to a row
            ''' constructor. For that reason LorvoVexAttributionWrkRow has a constructor that takes
            ''' a DataRowBuilder, and it is called here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow and the load paths create the typed row class instead of a plain
                ' DataRow.
                Return New LorvoVexAttributionWrkRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Must name the same class that NewRowFromBuilder creates.
                Return GetType(LorvoVexAttributionWrkRow)
            End Function
            
            ''' <summary>
            ''' e.Action passes through unchanged, so typed handlers see the same DataRowAction as
            ''' handlers on RowChanged, such as Add, Change, Commit or Rollback.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' Event arguments are built only when a handler is attached.
                If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                    ' Rows of this table are created through NewRowFromBuilder, so e.Row is a
                    ' LorvoVexAttributionWrkRow and the CType does not fail.
                    RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so an exception from an untyped RowChanging handler
                ' stops the change before the typed event is raised.
                MyBase.OnRowChanging(e)
                ' RowChanging fires before the new values are committed, so a typed handler that
                ' throws also cancels the add or edit.
                If (Not (Me.LorvoVexAttributionWrkRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row is already Deleted, or Detached if it had been
                ' newly added, so reading its current values throws. DataRowVersion.Original can
                ' still be read for a row that has an original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values are still readable. A handler that throws
                ' stops the Delete, because both the base call and this event come before the
                ' state change.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexAttributionWrkRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove is equivalent to calling Delete and then AcceptChanges on the row, so
            ''' the typed Deleting and Deleted events above also fire during this call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
                ' Rows.Remove drops the row outright instead of marking it Deleted. The removal
                ' therefore does not appear in GetChanges.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This has the shape that a method named in XmlSchemaProviderAttribute needs: Shared,
            ''' taking the XmlSchemaSet, adding schemas to it, and returning the complex type that
            ''' describes the table's XML form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The returned type is a wrapper: an inline XML schema followed by one diffgram
                ' element. The dataset namespace and the table type name are fixed as attributes.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                ' The two Any particles go into this sequence in order, and that order is the
                ' element order a valid document must follow.
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' any1 admits elements from the XML Schema namespace, that is, an inline schema.
                ' Lax processing validates those elements only when a matching declaration is
                ' available.
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the inline schema optional.
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' any2 admits elements from the diffgram namespace, the format DataSet uses to
                ' write rows together with their current and original values.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required after the optional inline schema.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute gets a fixed value, so a document whose namespace
                ' attribute differs from the dataset's namespace fails validation against this
                ' type.
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The table type name is a string literal, so it does not follow a rename of the
                ' class.
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
                type.Attributes.Add(attribute2)
                ' Particle is assigned once both Any items are in the sequence. The attributes go
                ' on the type itself, not on the sequence.
                type.Particle = sequence
                ' The schema comes from the DsProGenBo instance and not from this table, so what
                ' may be added to xs is the dataset's schema.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Several typed tables of one dataset can be exported into the same schema set.
                ' The dataset schema is added only when no schema already stored under its target
                ' namespace matches it byte for byte, so repeated exports do not register it
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Each schema is serialized to bytes so that equal content can be detected
                    ' even when a candidate is a different XmlSchema object from dsSchema.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Schema.XmlSchema = Nothing
                        ' dsSchema is written once, before the loop, and the same bytes in s1 are
                        ' compared against the candidates.
                        dsSchema.Write(s1)
                        ' Several schemas may share one target namespace, so the schemas stored
                        ' under it are checked in turn until one matches.
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is emptied before
                            ' each write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte comparison
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their ends, so both must
                                ' be rewound before their bytes can be read back.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte. Only reaching the end of s1
                                ' means the two serialized schemas are identical.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here skips the xs.Add below, so the set keeps only the
                                ' schemas it already holds.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both streams are closed whether or
                        ' not a match was found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or when none of its schemas
                ' matched.
                xs.Add(dsSchema)
                ' This path returns the same wrapper type as the early return. The two paths
                ' differ only in whether xs gained a schema.
                Return type
            End Function
        End Class
        
        '<summary>
        'Represents the strongly named DataTable class.
        '</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pGetTotFVByFundDataTable
            Inherits TypedTableBase(Of pGetTotFVByFundRow)
            
            ''' <summary>
            ''' Creates an empty table and builds its schema in place. The Friend constructor
            ''' instead copies settings from another table, and the Protected one restores the table
            ''' from serialized data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is the key in the DataSet's Tables collection and the XML element
                ' name for its rows, so changing it changes the serialized form.
                Me.TableName = "pGetTotFVByFund"
                ' BeginInit and EndInit wrap InitClass, so columns and constraints are set up as
                ' one initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Being Friend, this constructor can only be used by code in the same assembly to
            ''' create a table from an existing DataTable's settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' The source's name is copied unchanged, so XML written from this table uses the
                ' same element name for its rows.
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning DataSet; otherwise the new table keeps following the DataSet's settings.
                ' table.DataSet must not be Nothing, or these comparisons throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive controls whether string comparisons in this table's filters,
                    ' sorts and unique checks respect letter case.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale decides how this table compares and sorts strings, for example in
                    ' Select filters and unique checks. Copying it keeps that behaviour the same
                    ' as in the source table.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' The namespace is compared as a string, and a differing value is copied so
                    ' the table keeps the source's XML namespace.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. This constructor copies
                ' no columns or rows.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes row storage and sets no upper limit on the number
                ' of rows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The Serializable attribute on the class lets a formatter rebuild the table through
            ''' this Protected constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' InitClass is not called here. The base constructor restores the columns from
                ' info, and adding them again would clash with the existing column names.
                MyBase.New(info, context)
                ' InitVars runs after the base constructor has restored the columns, so it works
                ' on the deserialized column collection.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties hand out the DataColumn object itself, for use in row(column)
            ''' lookups, DataView sorts or Select, rather than any value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing with the column object, as in row(table.TotFaceValueColumn), avoids a name
            ''' lookup on each access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFaceValueColumn() As DataColumn
                Get
                    Return Me.columnTotFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Each column property only reads a field and performs no lookup, so it is cheap to
            ''' call inside loops.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotCostFCColumn() As DataColumn
                Get
                    Return Me.columnTotCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids at design time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also includes rows marked Deleted that have not yet been
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because this is the Default property, table(i) in Visual Basic returns the typed row
            ''' directly, with no cast at the call site.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
                Get
                    ' An index outside 0 to Count - 1 throws. A row marked Deleted is still
                    ' returned, but reading its fields throws.
                    Return CType(Me.Rows(index),pGetTotFVByFundRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Visual Basic stores each declared event in a hidden field named after it with Event
            ''' appended, such as pGetTotFVByFundRowChangingEvent. The LorvoVex table's overrides
            ''' above test their matching field for Nothing in the same way before raising.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
            
            ''' <summary>
            ''' Changing and Changed share one delegate type, so a single handler method can serve
            ''' both.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
            
            ''' <summary>
            ''' One delegate type covers all four events, so handlers receive the same argument
            ''' shape whether a row is changed or deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
