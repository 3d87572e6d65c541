' Gives typed property access to the columns of two tables in the dsCALSAVODer DataSet.
' pvaaDerSecurityPDFSelectRow covers a wide row of text, numeric, flag and date columns, and
' aaDerAttributeCodeCalsavoRow covers a short row of code, description and key-in columns. Each
' getter finds its DataColumn through the typed table reference the row holds, reads the boxed
' value with the DataRow indexer, and converts it with CType to the property's type. Each setter
' writes back through the same indexer, so the table's column-change events, type checks and
' constraints run on every assignment. A row must already be bound to its typed table, which
' happens when the row is built, before any property is read or written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvaaDerSecurityPDFSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter reads the row's default version. While an edit begun with BeginEdit is open,
        ''' that is the proposed value; otherwise it is the current value. So a read inside an open
        ''' edit already sees values assigned by the setters in this class, even before EndEdit or
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                ' When the stored value is DBNull, this cast throws InvalidCastException instead
                ' of returning Nothing or a default. The same holds for every getter in this class
                ' and in aaDerAttributeCodeCalsavoRow, whatever its type. Check Me.IsNull with the
                ' column before reading any column that can be empty.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ComplianceAssetClassColumn),String)
            End Get
            Set
                ' Assigning through the indexer is checked against the column. A value the column
                ' cannot convert raises ArgumentException, and a read-only column raises
                ' ReadOnlyException. Outside BeginEdit, an attached row that was Unchanged becomes
                ' Modified at once, and the table's ColumnChanging and ColumnChanged events fire
                ' for this column.
                Me(Me.tablepvaaDerSecurityPDFSelect.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a String property, if the column has a MaxLength, a longer string is rejected with
        ''' ArgumentException when set. It is not cut short, so callers that copy free text into
        ''' StockName or the other text columns should check length first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' Once the row is marked deleted, this read throws
                ' DeletedRowInaccessibleException, and so does every other getter in this class.
                ' Only the original version stays readable, and not through these properties,
                ' which always read the default version.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockNameColumn),String)
            End Get
            Set
                ' Writing to a row that has been deleted also throws
                ' DeletedRowInaccessibleException. A setter here cannot be used to revive a
                ' deleted row.
                Me(Me.tablepvaaDerSecurityPDFSelect.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description, DerDescription and DerTypeDesc are three separate columns on the same row.
        ''' Setting any one of them leaves the other two as they were, and no code here copies text
        ''' between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' The value comes back exactly as stored, with no trimming or case folding. A
                ' value held as "abc " with a trailing space does not equal "abc" in a plain VB
                ' string comparison.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any string it is given. Nothing in this class checks the text against
        ''' a list of allowed ValMethod values, so any such rule must be kept by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IssuedSize is a Double, so it holds binary floating point. Summing ten sizes of 0.1
        ''' gives 0.9999999999999999, not 1. Compare totals built from this property with a
        ''' tolerance rather than with =.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                ' With Option Strict Off, CType from Object to Double accepts other boxed numeric
                ' types as well. A boxed Decimal 2.5 reads as 2.5, and a boxed Integer 7 reads as
                ' 7.0. A boxed value that is not numeric fails with InvalidCastException.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IssuedSizeColumn),Double)
            End Get
            Set
                ' The Double setter passes NaN and infinity through unchanged. The row does no
                ' range check of its own, so any limit on IssuedSize must come from the column or
                ' from callers.
                Me(Me.tablepvaaDerSecurityPDFSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Short type limits qKLSESector to -32768 through 32767. A caller holding the Integer
        ''' 40000 cannot reach this setter with it: CShort(40000) throws OverflowException in the
        ''' caller before the assignment runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' This getter reads the same Short range as qKLSESector, but from its own column.
                ' Writing either property never changes the other.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency, qCurrencyCode, qFloatCurrency and qCurrencyPair are four independent
        ''' string columns. This class keeps no consistency between them, so changing one leaves the
        ''' others stale unless callers update them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inactive is a Short, not a Boolean. A test such as If row.Inactive Then relies on VB
        ''' treating any nonzero value as True, so 2 passes exactly as 1 does. Compare with = when
        ''' one specific value matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.StockCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only whole numbers fit here. Converting a Double amount with CInt rounds half to even,
        ''' so 2.5 becomes 2 and 3.5 becomes 4. Round explicitly first if a different rule is
        ''' wanted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Inactive, ListedFlag is a Short. Writing a Boolean through CShort stores -1 for
        ''' True, not 1, so a later test of ListedFlag = 1 would miss a row set that way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IslamicFlag has the same Short behaviour as ListedFlag. CShort(True) gives -1 and
        ''' CShort(False) gives 0, so choose the numbers to store explicitly instead of converting a
        ''' Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so assigning Nothing to KeyInDate stores DateTime.MinValue (1
        ''' January 0001), not an empty column. To clear a Date column, DBNull.Value has to be
        ''' assigned through the row's indexer, since this setter only accepts a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores whatever string it is given. Neither KeyInBy nor KeyInDate is filled
        ''' in automatically by this class; both change only when a caller assigns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RebatableFlag is a true Boolean, unlike the Short flag properties on this row. True and
        ''' False round-trip unchanged here, with no -1 or 1 to interpret.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.RebatableFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.RebatableFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RebateFeeRate is a Decimal, so base-ten fractions are exact. 0.1D * 3 equals 0.3D
        ''' exactly, whereas the same sum in the Double properties on this row would not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.RebateFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IDSourceColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IDSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qDerType and DerTypeDesc are separate columns. Setting qDerType does not refresh
        ''' DerTypeDesc, so the two can disagree until a caller sets both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qDerTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ExchangeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ExchangeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date carries a time of day. A MaturityDate stored at 00:00 is not equal to one stored
        ''' at 15:30 on the same day, so compare the .Date parts when only the day matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If a caller multiplies fPriceMultiple by iContractMultiple, VB widens the Integer, and
        ''' the product is a Double. For example, 2.5 * 10 gives 25.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer range applies here. CInt from a larger Long or Double value throws
        ''' OverflowException in the caller before this setter is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractMultiple() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iContractMultipleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iContractMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Arithmetic between Decimal properties such as mnSpotMthDep and mnBackMthDep stays exact.
        ''' Mixing one with a Double property such as fStrikePrice makes VB widen the result to
        ''' Double, which gives up that exactness.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpotMthDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnSpotMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnSpotMthDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnBackMthDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnBackMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnBackMthDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpreadDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnSpreadDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnSpreadDepColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Multiplying this Decimal by an Integer such as iContractMultiple stays Decimal. For
        ''' example, 1.25D * 3 gives 3.75D, with no binary rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnClearingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row only stores iMaxContractLimit. No setter in this class compares any count or
        ''' quantity against it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMaxContractLimit() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iMaxContractLimitColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iMaxContractLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_PutCall() As String
            Get
                ' vaOptType_PutCall and vaOptType_AE are free strings at this level. Any value is
                ' stored, and no pairing between them is checked.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_PutCallColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_PutCallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_AE() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_AEColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_AEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fStrikePrice() As Double
            Get
                ' fStrikePrice is a Double, like fIntRate and fPriceMultiple. Values such as 1.1
                ' are not exact in binary, so equality tests against a literal can fail; use a
                ' tolerance.
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaLinkedAsset() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaLinkedAssetColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaLinkedAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fIntRate() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fIntRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fIntRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing orders dtLCD against dtNCD. Each setter accepts any Date on its own, so a dtNCD
        ''' earlier than dtLCD is stored without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtLCD() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.dtLCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.dtLCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtNCD() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.dtNCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.dtNCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerTypeDesc() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DerTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DerTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaFloatIndex() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaFloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iFrecuency is stored as given. Zero and negative values are not rejected here, so any
        ''' caller that divides by it must guard against zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iFrecuency() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iFrecuencyColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iFrecuencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qFloatCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Basis is a plain Integer. This class gives no meaning to its values and does no range
        ''' check on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Basis() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.BasisColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.BasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyPairColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iCalcMethod is a Short, with the same range of -32768 through 32767 as the other Short
        ''' properties. Values outside it cannot be passed in without an OverflowException in the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iCalcMethod() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iCalcMethodColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFLink() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qUTFLinkColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qUTFLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GuaranteedEndDate and IssueDate are independent. No rule here keeps the end date after
        ''' the issue date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GuaranteedEndDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.GuaranteedEndDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.GuaranteedEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IssueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IssueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a Short, iTotalObsPeriod tops out at 32767. A count above that must be narrowed by
        ''' the caller, which throws OverflowException rather than wrapping around.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iTotalObsPeriod() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iTotalObsPeriodColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iTotalObsPeriodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DerDescription is read and written like Description, but from its own column. Neither
        ''' property falls back to the other when one is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerDescription() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DerDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DerDescriptionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDerAttributeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed table this row belongs to. It is Private and is assigned only in the
        ''' constructor below, so every accessor in this class relies on it being set by the time
        ''' the row is visible to callers.
        ''' </summary>
        Private tableaaDerAttributeCodeCalsavo As aaDerAttributeCodeCalsavoDataTable
        
        ''' <summary>
        ''' The constructor is Friend and needs a DataRowBuilder. DataRowBuilder has no public
        ''' constructor, so rows of this type come from their DataTable, for example through NewRow
        ''' or a fill, and are never created directly by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This must come after MyBase.New, because the base constructor is what binds the row
            ' to its table through the builder. Before that call Me.Table has no value to cast. If
            ' the builder belongs to a table that is not an aaDerAttributeCodeCalsavoDataTable, the
            ' CType fails here with InvalidCastException, so a row can never exist with a table of
            ' the wrong type. Keeping the typed table in a field lets every accessor below reach
            ' its column objects without casting again.
            Me.tableaaDerAttributeCodeCalsavo = CType(Me.Table,aaDerAttributeCodeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' This class itself enforces no uniqueness for AttributeCode. If the table defines a
        ''' unique constraint on it and constraints are enforced, setting a duplicate on an attached
        ''' row throws ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCode() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AttributeCodeType is stored independently of AttributeCode. Changing one never alters
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCodeType() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Description belongs to aaDerAttributeCodeCalsavo. It shares only a name with
        ''' Description on pvaaDerSecurityPDFSelectRow; the two read different tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is whatever string the caller assigns. This class fills in nothing
        ''' automatically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As on the other row type, assigning Nothing to this Date stores DateTime.MinValue rather
        ''' than clearing the column. The value is read from this table's own KeyInDate column,
        ''' which no code here links to the other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' This setter is subject to the same indexer checks as the other setters. A
                ' deleted row throws, a read-only column throws ReadOnlyException, and an
                ' Unchanged attached row becomes Modified.
                Me(Me.tableaaDerAttributeCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class aaDerAttributeCalsavoRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
End Class
End Namespace
