' Gives callers direct access to the DataColumn objects of the
' pBoAAAUPricingTrnSelectFundUPListByDate table inside the DsProGenUp DataSet, through read-only
' properties that hand back stored column fields. A caller reads a property, the getter returns
' the matching columnX field as it stands, and the caller then uses that object with DataRow
' indexers, IsNull checks or column settings instead of a name string. The properties only read
' the fields and never assign them, so the fields must be set before any property is used, or the
' caller gets Nothing. The table inherits TypedTableBase, so enumerating it yields
' pBoAAAUPricingTrnSelectFundUPListByDateRow objects. Option Strict Off allows implicit narrowing
' conversions and late binding in this file, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
            
            ''' <summary>
            ''' Hands back the column object itself rather than its name, so
            ''' row(table.DollarRedeemColumn) picks the cell by reference, and a later change to the
            ''' column's ColumnName does not break that lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarRedeemColumn() As Global.System.Data.DataColumn
                Get
                    ' No search of the table's Columns collection happens here; if
                    ' columnDollarRedeem was never assigned, the caller simply receives Nothing
                    ' and has no column to index with.
                    Return Me.columnDollarRedeem
                End Get
            End Property
            
            ''' <summary>
            ''' Paired by name with DollarRedeemColumn but backed by its own field,
            ''' columnDollarBonus, so swapping the two accessors reads a different column without
            ''' any error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarBonusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDollarBonus
                End Get
            End Property
            
            ''' <summary>
            ''' The attributes mark this getter as tool-generated; DebuggerNonUserCode makes the
            ''' debugger step over it when Just My Code is on, so breakpoints belong in the calling
            ''' code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVColumn() As Global.System.Data.DataColumn
                Get
                    ' The result is a reference to the stored DataColumn, not a copy, so setting
                    ' Caption, DefaultValue or ReadOnly on it changes the same object that
                    ' anything else holding columnGAV sees.
                    Return Me.columnGAV
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only with no setter, so the column held in columnNAV can't be replaced through
            ''' this property, only read and configured.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    ' Before converting a value read through this column, check
                    ' row.IsNull(table.NAVColumn); a DBNull cell can't be cast to a number and
                    ' raises InvalidCastException.
                    Return Me.columnNAV
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnEquityLoc, one half of a Loc/FXN pair with EquityFXNColumn; the
            ''' pairing exists only in the names, and nothing in either getter links the two
            ''' columns' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEquityLoc
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by columnEquityFXN, a field separate from columnEquityLoc, so code that needs
            ''' both must read each column explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityFXNColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEquityFXN
                End Get
            End Property
            
            ''' <summary>
            ''' Same Loc/FXN split as the equity pair, here for the Bond columns; each getter reads
            ''' only its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBondLoc
                End Get
            End Property
            
            ''' <summary>
            ''' Counterpart of BondLocColumn, backed by its own field, columnBondFXN.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondFXNColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBondFXN
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes columnTrusts so callers can pass it to DataRow members that take a
            ''' DataColumn, such as the Item indexer, IsNull or HasVersion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrustsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusts
                End Get
            End Property
            
            ''' <summary>
            ''' The returned object can be passed to table.Columns.IndexOf to get this column's
            ''' ordinal, which none of these getters fixes or relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepo
                End Get
            End Property
            
            ''' <summary>
            ''' A separate CashFXColumn appears further down; the two are independent fields, so
            ''' choose the accessor that matches the value wanted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCash
                End Get
            End Property
            
            ''' <summary>
            ''' The column's data type and nullability are settings on the DataColumn object itself,
            ''' readable from DataType and AllowDBNull on the value returned here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevMV
                End Get
            End Property
            
            ''' <summary>
            ''' Not the same column as OthersColumn, which returns columnOthers; the MV suffix
            ''' selects columnOthersMV.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthersMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthersMV
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnCashFX; see CashColumn for the related name without the FX suffix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFX
                End Get
            End Property
            
            ''' <summary>
            ''' First of the Debtor/Creditor accessors; TradeCreditor, MngtDebtor, TradeDebtor and
            ''' MngtCreditor appear in that interleaved order, but each maps to the field of the
            ''' same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeCreditor
                End Get
            End Property
            
            ''' <summary>
            ''' Uses the Mngt spelling, unlike the Mng stem on MngFeeColumn and its relatives, so a
            ''' text search for one spelling misses the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngtDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngtDebtor
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTradeDebtor; the matching creditor column is TradeCreditorColumn,
            ''' declared earlier.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDebtor
                End Get
            End Property
            
            ''' <summary>
            ''' Creditor side matching MngtDebtorColumn, read from columnMngtCreditor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngtCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngtCreditor
                End Get
            End Property
            
            ''' <summary>
            ''' When building a filter string for DataTable.Select, take the name from this column's
            ''' ColumnName rather than assuming it equals the property name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivAccrualColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivAccrual
                End Get
            End Property
            
            ''' <summary>
            ''' Returns whatever columnDivTaxRec holds at the time of the call; while the field is
            ''' not reassigned, repeated reads give the same object, so comparisons with Is hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivTaxRecColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivTaxRec
                End Get
            End Property
            
            ''' <summary>
            ''' Debtor column for the Oth group; its creditor counterpart is OthCreditorColumn
            ''' directly below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDebtorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthDebtor
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnOthCreditor, which is distinct from FXCreditorsColumn with its plural
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCreditorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCreditor
                End Get
            End Property
            
            ''' <summary>
            ''' First of three Pro columns with ProDefTax and ProDistri; each accessor reads its own
            ''' field and none depends on another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProTax
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnProDefTax, a different column from TaxDefTodayColumn despite the Def
            ''' and Tax parts both names share.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProDefTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProDefTax
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnProDistri; DistriStatusColumn later in the class is a separate column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProDistriColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProDistri
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnOthers, not columnOthersMV; the two names differ only by the MV
            ''' suffix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthersColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthers
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the SumCF column; this getter computes no sum of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumCFColumn() As Global.System.Data.DataColumn
                Get
                    ' Unless the returned column has an Expression set, its row values are
                    ' whatever was loaded or assigned to the rows.
                    Return Me.columnSumCF
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the first BF run; MngFeeBFColumn and MngFeeColumn are separate fields, so
            ''' the BF and non-BF values for the same fee live in different columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeBF
                End Get
            End Property
            
            ''' <summary>
            ''' BF counterpart of MngRebateColumn, read from columnMngRebateBF.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngRebateBF
                End Get
            End Property
            
            ''' <summary>
            ''' BF counterpart of TrusteeFeeColumn; a third trustee fee column, TrusteeFee1Column,
            ''' also exists and is separate from both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeBF
                End Get
            End Property
            
            ''' <summary>
            ''' BF counterpart of AuditorFeeColumn, backed by columnAuditorFeeBF.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuditorFeeBF
                End Get
            End Property
            
            ''' <summary>
            ''' BF counterpart of CustodianFeeColumn; CustodianFee1Column is yet another field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeBF
                End Get
            End Property
            
            ''' <summary>
            ''' Last of this BF run; later BF columns for OthCharges, LicensesFees and GSTRevCharge
            ''' follow the same naming but sit much further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFeeBF
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the fee columns without the BF suffix; OvrMngFeeColumn and MngFeeRateColumn
            ''' are further separate columns sharing the MngFee stem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnMngRebate; the related names MngRebateBFColumn and OvrMngRebateColumn
            ''' each have their own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTrusteeFee, which must not be confused with TrusteeFee1Column,
            ''' TrusteeFeeBFColumn or TrusteeFeeRateColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            ''' <summary>
            ''' The auditor fee has an Amt variant, AuditorFeeAmtColumn, rather than a Rate one,
            ''' plus OvrAuditorFeeColumn; all are independent fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuditorFee
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnCustodianFee; CustodianFeeRateColumn and CustodianFee1Column are
            ''' different columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFee
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnBrokerageFee; OvrBrokerageFeeColumn, near the end of the class, is its
            ''' Ovr-prefixed counterpart by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the Tax-prefixed columns; each getter stands alone, so nothing here keeps
            ''' any relation between TaxInc, TaxIncToday and the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAllowExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAllowExp
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTaxGrossIncomeChrg; the property and field names use Chrg exactly as
            ''' written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxGrossIncomeChrgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxGrossIncomeChrg
                End Get
            End Property
            
            ''' <summary>
            ''' The name must be matched exactly as written, TaxAggregrateGrossInc, for both the
            ''' property and its field; the column's ColumnName is a separate value on the returned
            ''' object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAggregrateGrossIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxAggregrateGrossInc
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTaxInc; TaxIncTodayColumn and OvrTaxIncTodayColumn are separate
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxInc
                End Get
            End Property
            
            ''' <summary>
            ''' Gives columnTaxIncToday, the non-Ovr partner by name of OvrTaxIncTodayColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxIncTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxIncToday
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTaxDefToday; TaxDefToday1Column reads columnTaxDefToday1, so the
            ''' trailing digit selects a different column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxDefTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxDefToday
                End Get
            End Property
            
            ''' <summary>
            ''' First of three FX columns with plural names; FXDivDebtors is distinct from
            ''' FXDebtors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXDivDebtorsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXDivDebtors
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnFXDebtors, not one of the singular-named debtor columns earlier such
            ''' as TradeDebtorColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXDebtorsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXDebtors
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnFXCreditors, in the plural form, unlike OthCreditorColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXCreditorsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXCreditors
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the Rate and Amt columns; these getters set no units or scale, so read
            ''' DataType on the returned column before doing arithmetic with its values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnMngFeeRate, a field separate from the MngFee amount column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Paired by name with MinTrusteeFeeAmtColumn below; this getter applies no minimum and
            ''' does not combine the two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Amt rather than Rate for the auditor fee, returned from columnAuditorFeeAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuditorFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Rate column for the custodian fee, independent of whatever CustodianFeeColumn
            ''' stores.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Rate column for brokerage, backed by columnBrokerageFeeRate; the getter checks no
            ''' range on the rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Spelled OtherFeeAmt, with Other rather than the Oth used by the OthDebtor and
            ''' OthCharges columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnMinTrusteeFeeAmt; see TrusteeFeeRateColumn above for the name it pairs
            ''' with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinTrusteeFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinTrusteeFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the BenchmarkIndex column handle, usable through its ColumnName as a DataView
            ''' sort or row filter key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BenchmarkIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBenchmarkIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnBuySellDiff; any value it holds comes from the row data, not from this
            ''' accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuySellDiffColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuySellDiff
                End Get
            End Property
            
            ''' <summary>
            ''' First of four Method columns; these getters enforce no set of allowed values, so
            ''' code reading them must handle values it does not expect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' Returned as is; the column's DefaultValue, if one is set, is what new rows
                    ' get when this setting is left unassigned.
                    Return Me.columnFeeCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnTaxCalcMethod, independent of FeeCalcMethodColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnRebateMethod; it shares the Rebate stem with MngRebateColumn but is a
            ''' separate field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Method column for unit creation, read from columnUnitCreationMethod;
            ''' UnitCreationSettLagColumn follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCreationMethod
                End Get
            End Property
            
            ''' <summary>
            ''' SettLag pair with UnitCancellationSettLagColumn; each reads its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCreationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' Cancellation side of the SettLag pair, separate from the creation side above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCancellationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCancellationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' Flag column handle; check IsNull on the row before testing the flag, since a DBNull
            ''' cell does not convert to a Boolean or a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnPubPriceRnding; this getter performs no rounding of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PubPriceRndingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPubPriceRnding
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the Ovr-prefixed columns, each sharing a base column's name, such as MngFee
            ''' here; the getter does not choose between the Ovr and base values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrMngFee
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of MngRebateColumn, read from columnOvrMngRebate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' The digit is part of the name: this reads columnTrusteeFee1, not columnTrusteeFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFee1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnCustodianFee1, separate from both columnCustodianFee and
            ''' columnCustodianFeeBF.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFee1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFee1
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of TaxIncTodayColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTaxIncTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrTaxIncToday
                End Get
            End Property
            
            ''' <summary>
            ''' Reads columnTaxDefToday1; dropping the digit would select TaxDefTodayColumn instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxDefToday1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxDefToday1
                End Get
            End Property
            
            ''' <summary>
            ''' Status column for Distri, a separate field from ProDistri.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistriStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistriStatus
                End Get
            End Property
            
            ''' <summary>
            ''' If MaxLength is set on the returned column, it limits the length of the strings that
            ''' rows accept for Remarks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are adjacent columns read from their own fields; this one
            ''' gives columnKeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Second of the KeyIn pair, read from columnKeyInBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Start of the numbered OthCharges columns; OthCharges1, 2 and 3 each have their own
            ''' field, and 1 and 2 also have Rate, BF and Ovr variants spread through the rest of
            ''' the class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnOthCharges2; the number in the name, not the position, ties it to
            ''' OthCharges2RateColumn and OthCharges2BFColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' Plural LicensesFees here and in LicensesFeesBFColumn, while the rate and Ovr columns
            ''' use LicenseFee; names must be matched exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicensesFeesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicensesFees
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnGSTRevCharge; GSTFeeRateColumn, OvrGSTRevChargeColumn and
            ''' GSTRevChargeBFColumn relate to it by name only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' Rate column for OthCharges1; the getter does not combine it with the OthCharges1
            ''' amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges1Rate
                End Get
            End Property
            
            ''' <summary>
            ''' Rate column for OthCharges2, read from columnOthCharges2Rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges2Rate
                End Get
            End Property
            
            ''' <summary>
            ''' Uses the singular LicenseFee in its name, unlike LicensesFeesColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicenseFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' The rate column is named GSTFeeRate, not after GSTRevCharge, so search by this exact
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of AuditorFeeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAuditorFee
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of OthCharges1Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of OthCharges2Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr column using the singular LicenseFee stem, while the base amount column is
            ''' LicensesFeesColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrLicenseFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrLicenseFee
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of GSTRevChargeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrGSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' Second BF run begins here, apart from the BF columns after SumCFColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges1BF
                End Get
            End Property
            
            ''' <summary>
            ''' BF partner by name of OthCharges2Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges2BF
                End Get
            End Property
            
            ''' <summary>
            ''' BF partner of LicensesFeesColumn, with the same plural stem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicensesFeesBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicensesFeesBF
                End Get
            End Property
            
            ''' <summary>
            ''' BF partner by name of GSTRevChargeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRevChargeBF
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner of BrokerageFeeColumn, placed after the second BF run rather than with
            ''' the other Ovr fee columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' Returns columnUPMultiClassType; like the flag and method columns, read its values
            ''' with an IsNull check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMultiClassTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPMultiClassType
                End Get
            End Property
            
            ''' <summary>
            ''' Third OthCharges column; it has Ovr and GST variants below, but none of the Rate or
            ''' BF accessors here names it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges3
                End Get
            End Property
            
            ''' <summary>
            ''' AUMCharges1 and AUMCharges2 are separate fields, and each has an Ovr partner below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Second AUM charge column, read from columnAUMCharges2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of OthCharges3Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges3
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of AUMCharges1Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAUMCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Ovr partner by name of AUMCharges2Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAUMCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' GST column tied by name to OthCharges3; like every accessor in this table, it
            ''' returns the stored field and adds no calculation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTOthCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTOthCharges3
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
