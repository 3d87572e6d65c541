' Holds part of a typed in-memory table whose rows are keyed by a unique qCshTrnID string and
' carry 34 typed columns of codes, rates, amounts, dates and key-in fields. InitClass builds the
' columns in a fixed order and applies the key, non-null and length rules. InitVars reads the same
' columns back by name into the column fields, and Clone depends on that step. Rows come from
' NewRow, which the NewRowFromBuilder override turns into FoCshProposeTrnRow objects. Callers add
' a row either whole or from 34 values whose order must match the column order. The row-event
' overrides pass each base DataTable event on to a typed event that carries the cast row and the
' action.
Option Strict On
Option Explicit On


Namespace RS_SysaVel
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCshProposeTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCshProposeTrnRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars sets. Callers can then
        ''' use the column object, such as its name or ordinal, without a string lookup. The field
        ''' stays Nothing on an instance where neither method has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
            Get
                ' FIDealer is a non-null string limited to 50 characters by InitClass.
                Return Me.columnFIDealer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
            Get
                ' InterestRM is stored as a Decimal, while Rate and ExchgRateSF are stored as
                ' Double.
                Return Me.columnInterestRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                ' qMasterID may hold up to 100 characters, the widest limit among the string
                ' columns apart from ErrDesc and Remarks.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                ' Remarks may not be DBNull, yet its MaxLength is Integer.MaxValue, so a value
                ' must always be supplied but its length is in practice unbounded.
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' The DealerKeyInDate/DealerKeyInBy pair and the KeyInDate/KeyInBy pair are both
                ' required, and each By column is limited to 20 characters.
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoCshProposeAccruedValuationColumn() As Global.System.Data.DataColumn
            Get
                ' FoCshProposeAccruedValuation is an Integer column, not a date or an amount.
                Return Me.columnFoCshProposeAccruedValuation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still counts rows marked Deleted until their changes are accepted.
                ' Browsable(False) keeps this property out of property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshProposeTrnRow
            Get
                ' Reads Rows directly, so an index outside 0 to Count-1 throws from the
                ' collection. The cast holds because this table's rows are created by
                ' NewRowFromBuilder.
                Return CType(Me.Rows(index),FoCshProposeTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised by the OnRow overrides near the end of the class,
        ''' after the base handling and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshProposeTrnRowChanging As FoCshProposeTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshProposeTrnRowChanged As FoCshProposeTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshProposeTrnRowDeleting As FoCshProposeTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshProposeTrnRowDeleted As FoCshProposeTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
            ' The row should be a detached row from NewFoCshProposeTrnRow with every column set.
            ' Rows.Add checks the qCshTrnID key and the non-null rules here and throws on a
            ' duplicate key or on any column left DBNull.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills all 34 columns in one ItemArray assignment, attaches it and returns
        ''' the attached row so the caller can keep working with it. For example, a second call with
        ''' a qCshTrnID of "A1" that is already present throws at Rows.Add, and no row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoCshProposeTrnRow( _
                    ByVal qCshTrnID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal Rate As Double,  _
                    ByVal MaturityPrinciple As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal SettCurrency As String,  _
                    ByVal LiquidityProceed As Decimal,  _
                    ByVal Proceed As Decimal,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qCshType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal SourceBankAccNo As String,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal Uploaded As String,  _
                    ByVal ErrDesc As String,  _
                    ByVal RolloverFlag As Integer,  _
                    ByVal Tenor As Integer,  _
                    ByVal FIDealer As String,  _
                    ByVal InterestRM As Decimal,  _
                    ByVal qMasterID As String,  _
                    ByVal Remarks As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal FoCshProposeAccruedValuation As Integer) As FoCshProposeTrnRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to FoCshProposeTrnRow
            ' holds.
            Dim rowFoCshProposeTrnRow As FoCshProposeTrnRow = CType(Me.NewRow,FoCshProposeTrnRow)
            ' The values are matched by position: element i goes to column ordinal i in the order
            ' InitClass created them, so Rate lands in ordinal 4 and Tenor in ordinal 24.
            ' Reordering either this list or the Columns.Add calls moves values between columns.
            Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, RolloverFlag, Tenor, FIDealer, InterestRM, qMasterID, Remarks, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FoCshProposeAccruedValuation}
            ' Writes every column at once. A string longer than its column's MaxLength, such as a
            ' three-character qTrnCode against its limit of 2, makes this call throw and the row
            ' is not added.
            rowFoCshProposeTrnRow.ItemArray = columnValuesArray
            ' The primary key and non-null rules are checked against the table's existing rows
            ' only when the row is attached here.
            Me.Rows.Add(rowFoCshProposeTrnRow)
            Return rowFoCshProposeTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshProposeTrnRow
            ' Rows.Find needs the primary key that the UniqueConstraint in InitClass sets up. The
            ' key array has one element because the key is the single qCshTrnID column. The method
            ' returns Nothing when no row matches, for example when it is called on an empty
            ' table.
            Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshProposeTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema, meaning columns and constraints but not rows, into
            ' a new instance obtained from CreateInstance.
            Dim cln As FoCshProposeTrnDataTable = CType(MyBase.Clone,FoCshProposeTrnDataTable)
            ' Rebinds the clone's column fields to the clone's own columns by name. Without this,
            ' the typed column properties of the clone would not refer to its columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base cloning create this typed class instead of a plain DataTable, and the
            ' CType in Clone depends on that.
            Return New FoCshProposeTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name only. A name that isn't in the table leaves its field
            ' Nothing instead of throwing, so these names must match the ones InitClass uses
            ' exactly.
            Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnLiquidityProceed = MyBase.Columns("LiquidityProceed")
            Me.columnProceed = MyBase.Columns("Proceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqCshType = MyBase.Columns("qCshType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
            Me.columnTenor = MyBase.Columns("Tenor")
            Me.columnFIDealer = MyBase.Columns("FIDealer")
            Me.columnInterestRM = MyBase.Columns("InterestRM")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFoCshProposeAccruedValuation = MyBase.Columns("FoCshProposeAccruedValuation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal, and the positional
            ' ItemArray in AddFoCshProposeTrnRow relies on it. MappingType.Element means each
            ' column is written as an XML element when the table is serialized.
            Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshTrnID)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Rate and ExchgRateSF use Double, while amounts such as MaturityPrinciple, FaceValue,
            ' Cost and Proceed use Decimal, so only the amounts keep exact decimal digits.
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnMaturityPrinciple = New Global.System.Data.DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityPrinciple)
            Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnLiquidityProceed = New Global.System.Data.DataColumn("LiquidityProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidityProceed)
            Me.columnProceed = New Global.System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceed)
            ' The four trade dates here and the two key-in dates further down are Date columns
            ' with no default, so each must be set explicitly.
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqCshType = New Global.System.Data.DataColumn("qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSourceBankAccNo = New Global.System.Data.DataColumn("SourceBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBankAccNo)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            ' RolloverFlag and Tenor are Integer columns, so fractional values cannot be stored in
            ' them.
            Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDealer)
            Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestRM)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnFoCshProposeAccruedValuation = New Global.System.Data.DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
            ' The final True marks the constraint as the primary key, which sets the table's
            ' PrimaryKey to qCshTrnID and enables Rows.Find. Adding a second row with an existing
            ' qCshTrnID throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCshTrnID}, true))
            ' Every one of the 34 columns is made non-nullable from here on, so a row left with
            ' DBNull in any column fails when it is added.
            Me.columnqCshTrnID.AllowDBNull = false
            ' Keeps the column's Unique flag consistent with the key constraint added just above.
            Me.columnqCshTrnID.Unique = true
            ' Limits the key to 19 characters, so a longer qCshTrnID is rejected when it is
            ' assigned.
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnRate.AllowDBNull = false
            Me.columnMaturityPrinciple.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            ' SettCurrency and qCshType are limited to 3 characters, qTrnCode to 2 and Uploaded to
            ' 1.
            Me.columnSettCurrency.MaxLength = 3
            Me.columnLiquidityProceed.AllowDBNull = false
            Me.columnProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqCshType.AllowDBNull = false
            Me.columnqCshType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSourceBankAccNo.AllowDBNull = false
            Me.columnSourceBankAccNo.MaxLength = 50
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 1
            Me.columnErrDesc.AllowDBNull = false
            ' A MaxLength of Integer.MaxValue, used here and for Remarks, places no practical
            ' limit on length, though the value may still not be DBNull.
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnRolloverFlag.AllowDBNull = false
            Me.columnTenor.AllowDBNull = false
            Me.columnFIDealer.AllowDBNull = false
            Me.columnFIDealer.MaxLength = 50
            Me.columnInterestRM.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            ' No DefaultValue is set for any column, so a new row starts with DBNull everywhere
            ' until the caller fills it in.
            Me.columnFoCshProposeAccruedValuation.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoCshProposeTrnRow() As FoCshProposeTrnRow
            ' Returns a detached row with every column DBNull. All 34 columns must be set before
            ' the row is passed to AddFoCshProposeTrnRow, or the add fails on the non-null rules.
            Return CType(Me.NewRow,FoCshProposeTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this to build each row, which lets every cast to
            ' FoCshProposeTrnRow in this class hold.
            Return New FoCshProposeTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, and the base uses this where it needs
            ' the row type, such as when building row arrays.
            Return GetType(FoCshProposeTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first lets handlers attached to the plain RowChanged event run
            ' before the typed event.
            MyBase.OnRowChanged(e)
            ' FoCshProposeTrnRowChangedEvent is the backing delegate field that Visual Basic gives
            ' the event. Checking it skips building event arguments when nobody is listening.
            If (Not (Me.FoCshProposeTrnRowChangedEvent) Is Nothing) Then
                ' Wraps the same row, cast to the typed class, together with e.Action, which tells
                ' handlers whether the change was an add, a change, a commit and so on.
                RaiseEvent FoCshProposeTrnRowChanged(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied, so a handler can reject the change by throwing.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshProposeTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowChanging(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after the delete and hands typed handlers the same row object as the base
            ' event.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshProposeTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowDeleted(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is deleted, so typed handlers see it while it is still intact.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshProposeTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowDeleting(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
            ' Rows.Remove deletes the row and accepts the change at once, so no pending delete is
            ' left for a later database update, whereas calling Delete on the row leaves it marked
            ' Deleted instead. The removal still raises the Deleting and Deleted events above.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
