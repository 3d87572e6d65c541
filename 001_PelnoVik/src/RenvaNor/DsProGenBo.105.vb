' Gives two row classes of the DsProGenBo DataSet typed properties, so callers read and write each
' field by name and .NET type instead of through the untyped DataRow indexer. Each getter indexes
' the row by a DataColumn object held on the row's typed table and converts the stored Object to
' the property's type with CType. Each setter writes the value back through the same indexer, so
' type checking, events and change tracking are left to DataRow. No getter checks for DBNull
' first, so a caller must confirm that a field holds a value before reading it. The second row
' class stores its typed table in its constructor, and every accessor in that class reads that
' stored reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor, so a failed cast
            ''' inside it shows up at the calling line. GeneratedCode marks the member as output of
            ''' the typed dataset generator.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    ' The field is looked up by its DataColumn object rather than by its name, so
                    ' no name search runs on each read. CType unboxes the stored Object. A DBNull
                    ' field raises an InvalidCastException instead of returning 0, so test
                    ' DataRow.IsNull on IslamicFlagColumn before reading a row that may lack the
                    ' value.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn),Short)
                End Get
                Set
                    ' The write goes through the DataRow indexer. The indexer checks the value
                    ' against the column's type and raises the table's ColumnChanging and
                    ' ColumnChanged events. It also moves an unchanged row that is already in the
                    ' table to RowState Modified. Because value is already a Short, nothing
                    ' narrows on this line. Under Option Strict Off, a caller that passes an
                    ' Integer such as 40000 gets an OverflowException before this line runs,
                    ' because Short stops at 32767.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecqRank() As Double
                Get
                    ' Double holds about 15 to 17 significant digits, so a value such as 0.1 comes
                    ' back as the nearest binary fraction. Compare values of this field with a
                    ' tolerance rather than with equality.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn),Double)
                End Get
                Set
                    ' Visual Basic turns Nothing passed to a Double parameter into 0 before the
                    ' setter runs. A caller therefore cannot write DBNull through this property,
                    ' only through the indexer directly.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RatingAgency() As String
                Get
                    ' Converting DBNull to String fails here; it does not give an empty string or
                    ' Nothing. A blank text field must be stored as a real empty string if readers
                    ' call this getter without a null test.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn),String)
                End Get
                Set
                    ' If Nothing is passed here, the indexer stores it as DBNull, and the next
                    ' read of RatingAgency then throws. Store an empty string instead if callers
                    ' expect text.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SingleIssue() As String
                Get
                    ' This getter checks neither length nor content. If the column sets a
                    ' MaxLength, the indexer enforces it on write, not on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn),String)
                End Get
                Set
                    ' If the table has a constraint on this column, such as a unique key that
                    ' includes it, a breach surfaces as an exception from this assignment. In that
                    ' case the row keeps its old value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Frequency() As Short
                Get
                    ' Frequency is a plain Short, so the row accepts any value from -32768 to
                    ' 32767. Nothing in this accessor limits it to a fixed set of codes.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Coupon() As Double
                Get
                    ' Coupon is a Double. Multiplying it by a Decimal amount widens the result to
                    ' Double, so rounding follows floating-point rules rather than Decimal rules.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecMaturityDate() As Date
                Get
                    ' CType on a boxed Date only unboxes it and does no time-zone conversion. A
                    ' missing maturity date raises an InvalidCastException; it does not return
                    ' Date.MinValue.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExcelBasis() As Short
                Get
                    ' ExcelBasis and HolBasis are separate Short columns that are read the same
                    ' way. Neither accessor relates the two values or checks one against the
                    ' other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HolBasis() As Short
                Get
                    ' During BeginEdit, the indexer returns the proposed value rather than the
                    ' stored one. This getter therefore shows an uncommitted HolBasis until
                    ' EndEdit or CancelEdit runs.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Spread() As Double
                Get
                    ' Spread shares the floating-point limits of Coupon. For example, adding 0.1
                    ' and 0.2 as Doubles gives 0.30000000000000004, so sums of spreads should be
                    ' rounded before comparison.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCDAdj() As Short
                Get
                    ' LCDAdj and NCDAdj are read independently of each other and of BndSecLCD and
                    ' BndSecNCD. The row keeps no rule tying an adjustment to its date, so whoever
                    ' fills the row must keep them consistent.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCDAdj() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecLCD() As Date
                Get
                    ' Like the other getters, this one gives no default for a missing date. Screen
                    ' rows with DataRow.IsNull on BndSecLCDColumn before calling it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndSecNCD() As Date
                Get
                    ' BndSecNCD is a separate column from BndSecLCD. Writing one leaves the other
                    ' unchanged, and no ordering between the two dates is checked here.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate4NCD() As Date
                Get
                    ' MaturityDate4NCD is stored apart from BndSecMaturityDate, so the two can
                    ' differ. Updating one through its setter never changes the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBondType() As String
                Get
                    ' qBondType is returned exactly as stored, with no trimming or case change.
                    ' Two rows whose values differ only by trailing spaces therefore compare as
                    ' unequal strings.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SpecialValuation() As Boolean
                Get
                    ' For a stored Boolean this is a plain unbox. A DBNull flag throws, so this
                    ' property cannot express an unknown state. Code that needs three states must
                    ' check DataRow.IsNull on SpecialValuationColumn itself.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn),Boolean)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditScore() As Double
                Get
                    ' CreditScore is a Double like BndSecqRank. Equality tests between scores that
                    ' were computed by different paths can fail by one unit in the last place.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCustodian() As String
                Get
                    ' BndCustodian is text with no lookup behind it. The row does not check the
                    ' value against any list of custodians.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SecuredFlag() As Short
                Get
                    ' Unlike SpecialValuation, this flag is a Short. Values 0 and 1 are ordinary
                    ' numbers here, and a value such as 2 is accepted without complaint.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignStock() As Short
                Get
                    ' ForeignStock is another Short flag with the same range and the same
                    ' behavior: the getter throws on DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CallableDate() As Date
                Get
                    ' CallableDate follows the same DBNull rule as the other dates. The getter
                    ' does not return the maturity date or any other date for a row without a call
                    ' date.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndTypeDesc() As String
                Get
                    ' BndTypeDesc is read separately from qBondType. Changing one does not update
                    ' the other, so keeping them consistent is up to the writer.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Term() As Short
                Get
                    ' Term is a Short. The getter applies no unit or scale, so a stored 5 comes
                    ' back as 5.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _Class() As Short
                Get
                    ' The property carries a leading underscore because Class is a reserved word
                    ' in Visual Basic. It still maps to ClassColumn, so renaming the property must
                    ' leave that column reference as it is.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayCoupon() As Short
                Get
                    ' PayCoupon is a Short rather than a Boolean. Any nonzero value is stored and
                    ' returned unchanged.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    ' This is the last accessor of the holding row. Like the others, it reads
                    ' through the typed table reference and fails on DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn) = value
                End Set
            End Property
        End Class
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so only code in the same assembly can call it. That code
            ''' is normally the table's row creation, which passes the DataRowBuilder that binds the
            ''' row to its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it attaches the row to its table.
                ' Me.Table cannot be read before that.
                MyBase.New(rb)
                ' The table is stored as the typed DataTable so that every property below can
                ' reach its column objects without a cast on each access. If the builder came from
                ' a table of another type, this CType fails and no row is constructed.
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate uses the typed table reference stored in the constructor. It
                    ' throws on DBNull like the date getters of the holding row.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' qMasterID is returned as stored text. The getter does not check that the ID
                    ' refers to a real master record.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    ' qProductType is plain text. This row does not limit it to a set of product
                    ' types.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate, MarketValueDate and MaturityDate are independent columns. No
                    ' getter checks that a purchase comes before maturity.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    ' MarketValueDate is stored separately from HistoryDate, so the two can differ
                    ' on the same row.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' Reading a null MaturityDate throws. Rows for positions without a maturity
                    ' need DataRow.IsNull on MaturityDateColumn first.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode is text compared by ordinary string rules. Lookups in code that
                    ' call this getter are case-sensitive unless the caller chooses otherwise.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' qStockCode is read as stored and is not joined to any other table in this
                    ' accessor.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' ParcelID is a String, not a number, so leading zeros such as in 007 are
                    ' kept.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal keeps base-ten digits exactly. For example, a face value of 100.25
                    ' times 3 units is exactly 300.75, unlike the Double fields of the holding
                    ' row.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' CostSC and CostFC are stored separately. The row does not derive one from
                    ' the other through ExchgRate, so writing one leaves the other untouched.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    ' A DBNull cost throws an InvalidCastException here rather than reading as 0.
                    ' This matters when totals are summed over many rows.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    ' Status is free text, and the row applies no check on its value.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    ' BookValue and BookValue1Int are independent Decimal columns. Neither getter
                    ' computes one from the other.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    ' BookValue1Int is returned exactly as stored. No rounding or scaling is
                    ' applied on read.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValue1IntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    ' MarketValueSC and MarketValueFC are stored side by side. The row recomputes
                    ' neither of them when ExchgRate changes.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    ' MarketValueFC is a Decimal with the same exact base-ten arithmetic as the
                    ' cost fields.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    ' RefMarketValueFC is a separate column from MarketValueFC. Writing one never
                    ' updates the other.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    ' LastMarketValue is read as stored. Nothing here compares it with
                    ' MarketValueSC or MarketValueFC.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LastMarketValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is a Double, while the money fields are Decimal. Multiplying a
                    ' CostFC of 1000.00 by a rate of 4.2 widens to the Double 4200. Convert back
                    ' with CDec, and round, before the product goes into a Decimal column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExchgRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    ' UnrealisedGainsStock is a Decimal amount. The row does not compute it from
                    ' cost and market value; it holds whatever was stored.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' DRGainsStock and CRGainsStock are text, not amounts. The numeric gain is
                    ' held in UnrealisedGainsStock, and nothing here keeps the text fields in step
                    ' with it.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    ' CRGainsStock throws on DBNull, as DRGainsStock does, so test for null before
                    ' reading either one.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    ' UnrealisedGainsExchg is stored apart from UnrealisedGainsStock. Their sum is
                    ' not kept in any column of this row.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' DRGainsExchg and CRGainsExchg mirror the stock pair above: both are text,
                    ' and neither is tied to UnrealisedGainsExchg.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    ' CRGainsExchg is returned as stored, with no trimming.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    ' ValGains is a Decimal held separately from the unrealised gain columns. It
                    ' is read without any recalculation.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValGainsColumn),Decimal)
                End Get
                Set
                    ' As with every setter in both row classes, the write changes the row's
                    ' current version. Calling RejectChanges on the row restores the value it held
                    ' at the last AcceptChanges.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValGainsColumn) = value
                End Set
            End Property
        End Class
        
    End Class
    
End Namespace
