' Defines part of a strongly typed DataSet with two tables. The first table
' (LorvoVexAttributionWrkDataTable) builds its columns and key rules, creates typed rows, and
' re-raises the base row events as typed events. It also supplies the XML schema type that
' XmlSerializer uses when the table is serialized on its own. The second table
' (pGetTotFVByFundDataTable) has three columns and typed accessors. Its constructors set the
' table's name and table-level settings, either before building the schema or before restoring it
' from serialized data. Both tables return their rows cast to the typed row classes, so callers
' never handle a plain DataRow.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexAttributionWrkDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
        
        ''' <summary>
        ''' Builds the table schema in one pass. The order of the Columns.Add calls fixes the column
        ''' ordinals: BizDate is 0, qFundCode is 1, FundVal is 2, and Return30 is last at 80, for 81
        ''' columns in all. Code that reads the row by ordinal depends on this order. The column
        ''' fields assigned here are the objects that the table's column accessors and the typed row
        ''' properties use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The arguments are the column name, the CLR type, no expression (Nothing), and
            ' MappingType.Element. Element mapping writes each value as a child element of the
            ' row's element, not as an attribute, when the data goes to XML.
            Me.columnBizDate = New Global.System.Data.DataColumn("BizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' FundVal through FXGains are Decimal (13 columns), and the weight and return series
            ' are Double. Under Option Strict Off, assigning a Double to a Decimal column compiles
            ' and is converted implicitly, so a mixed-type mistake shows up only at run time, if
            ' at all.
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
            ' The weight series is WeightCash, WeightBond, then Weight0 through Weight30, which
            ' makes 33 columns. Code that loops over it by name has to build "Weight" & n for n =
            ' 0 to 30, plus the two named ones.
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
            ' The return series mirrors the weight series with the same suffixes (ReturnCash,
            ' ReturnBond, Return0 to Return30). Weight7 and Return7, for example, pair up by name
            ' only; nothing in the schema links them.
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
            ' The composite unique constraint over (BizDate, qFundCode) has its last argument set
            ' to True, so it also becomes the table's PrimaryKey. Rows.Find then takes two key
            ' values in that order. For example, two rows with the same date and the code "A"
            ' cannot both be in the table: the second Rows.Add throws a ConstraintException. The
            ' same code on a different date is accepted.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
            ' The key columns are non-nullable as well, so a row must have both key values set
            ' before it can be added.
            Me.columnBizDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' qFundCode holds at most 19 characters. Assigning a 20-character code to a row's
            ' qFundCode throws an ArgumentException at the assignment, not at Rows.Add.
            Me.columnqFundCode.MaxLength = 19
            ' Every value column is non-nullable and none has a default value. A row from
            ' NewLorvoVexAttributionWrkRow must have all 79 value columns set before Rows.Add;
            ' otherwise the add throws a NoNullAllowedException.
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
            ' Non-null on the Double columns rejects DBNull only. Double.NaN is an ordinary value
            ' and is accepted, so a missing weight or return stored as NaN passes these rules.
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
        ''' Returns a new, detached row that has this table's schema. The row is not part of Rows
        ''' until it is passed to Rows.Add, and until then it raises none of the change events
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
            ' This CType does not fail, because NewRow obtains its row from the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this whenever it creates a row, so every row of this table is a
            ' LorvoVexAttributionWrkRow. The casts in the event overrides below rely on that.
            Return New LorvoVexAttributionWrkRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses. The base class relies on it
        ''' when it builds arrays of rows, so those arrays hold the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexAttributionWrkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' LorvoVexAttributionWrkRowChangedEvent is the hidden delegate field that Visual Basic
            ' keeps behind the event. Testing it means the wrapper event object is only built when
            ' at least one handler is attached.
            If (Not (Me.LorvoVexAttributionWrkRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexAttributionWrkRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexAttributionWrkRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexAttributionWrkRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A whole new DataSet is created only to read its Namespace and its serializable
            ' schema. Each call to this method therefore pays for building every table of the
            ' DataSet.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs. Together with
            ' MinOccurs 0, this allows any number of schema elements, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1 makes the diffgram part required. MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to this DataSet's Namespace, so data
            ' declared under another namespace does not match the type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The serializable form of the DataSet schema is what gets compared against, and later
            ' added to, the caller's schema set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each one is serialized
            ' and compared with the DataSet schema byte for byte. An identical copy makes the
            ' method return without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate. SetLength(0) clears the previous
                        ' candidate's bytes, so a shorter schema does not keep a stale tail from a
                        ' longer one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' When the two lengths differ, the schemas cannot be identical, and the
                        ' byte loop is skipped for this candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream per pass and stops at the
                            ' first mismatch or at the end of s1. Because the lengths are equal,
                            ' reaching the end means every byte matched. For example, with two
                            ' 500-byte streams that differ at index 120, the loop stops with
                            ' s1.Position at 121, which is not 500, and the next candidate is
                            ' tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so xs is left
                                ' unchanged. The Finally block below still closes both streams on
                                ' this early return.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit from the Try, whether after a match, after
                    ' all candidates are exhausted, or on an exception thrown while writing a
                    ' schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or no registered candidate matched.
            ' In both cases the DataSet schema is added, and the same complex type is returned as
            ' in the matching case.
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
        ''' Holds the column object for qFundCode. The qFundCodeColumn accessor returns this field,
        ''' so the accessor is Nothing until the field is assigned.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnTotFaceValue As Global.System.Data.DataColumn
        
        Private columnTotCostFC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before building the schema, then brackets InitClass with BeginInit and
        ''' EndInit, so the table's initialization is completed as a single step at EndInit.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. A table and a DataSet that are both "en-US"
            ' compare equal, so Locale is not set explicitly.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
            Get
                Return CType(Me.Rows(index),pGetTotFVByFundRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
