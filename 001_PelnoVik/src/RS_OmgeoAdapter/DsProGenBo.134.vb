' Gives typed, column-by-column access to two result tables held in a DataSet subclass. Each row
' class wraps a DataRow. Every property getter reads one cell through the DataRow indexer and
' converts it with CType to a fixed CLR type, and every setter writes back through the same
' indexer. Each lookup uses a DataColumn object taken from the row's typed table reference, not a
' column name string. The getters never test for DBNull, so reading an empty cell throws
' InvalidCastException; callers must check for null before reading.
Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
        Inherits DataRow
        
        ''' <summary>
        ''' FloatRate is read as a Double. A cell holding DBNull cannot be converted, so the getter
        ''' throws InvalidCastException instead of returning 0 or NaN.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatRate() As Double
            Get
                ' The column is looked up by DataColumn object rather than by name, which skips
                ' the name search. The row's typed table field must already be set, or this line
                ' throws NullReferenceException.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn),Double)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. For an unchanged row in a table, outside BeginEdit, it
                ' moves RowState to Modified and keeps the old value as the Original version until
                ' AcceptChanges.
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FloatIndex comes back as String. VB's CType to String does not turn DBNull into Nothing,
        ''' so a null cell throws InvalidCastException here as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                ' Empty text and null are different cases for this getter: an empty string is
                ' returned as stored, but DBNull fails the conversion.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Frequency is exposed as a 32-bit Integer. Callers that add or multiply large values
        ''' should widen to Long first to avoid overflow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                ' CType on a boxed Object uses VB's runtime conversion, so the cell only needs to
                ' be convertible to Integer. A boxed Double of 2.5 would come back as 2 and 3.5 as
                ' 4, because the conversion rounds half to even.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the indexer, which converts it to the
                ' column's DataType. If that conversion is impossible, the indexer throws
                ' ArgumentException and the cell keeps its earlier value.
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DayCountBasis follows the same Integer read/write pattern as Frequency, with no range
        ''' check on either side.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecondCurrency is a plain String accessor. The text is not trimmed or validated, so the
        ''' caller sees exactly what the cell holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValCode is returned and stored verbatim as String. Comparisons on it are case-sensitive
        ''' unless the caller chooses otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MstWSPrice is binary floating point. A value such as 0.1 is held only approximately, so
        ''' equality tests against it should use a tolerance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MstWSPrice() As Double
            Get
                ' Reading does not round. The Double is returned with whatever binary precision
                ' the cell carries.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecFixedRate uses the same Double pattern. It is read as a Double separately from
        ''' FloatRate, and neither accessor touches the other's column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFixedRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecFloatIndex is a String column with no link in this code to FloatIndex. Setting one
        ''' leaves the other unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFloatIndex() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DerType is a String. This row type does not limit it to any set of codes, so any text
        ''' the column accepts can be stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecondPrincipal is Decimal, which keeps base-10 digits exactly. 0.1 + 0.2 sums to
        ''' exactly 0.3 here, while the same sum in a Double property gives 0.30000000000000004.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                ' A null principal throws InvalidCastException on read rather than yielding 0D, so
                ' zero and missing stay distinct.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnderlyingAsset is returned as stored text with no lookup or normalisation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple is Double. Multiplying it by a Decimal property in VB produces a Double,
        ''' so the exactness of the Decimal side is lost in the product.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SellYTM and the AmortYTM property below are separate Double columns. Reading one never
        ''' computes or updates the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseMasterUnits is Decimal, so unit counts with fractional parts such as 1234.5678
        ''' round-trip without binary rounding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMasterUnits() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue is a Decimal column read and written with the same unchecked cast as the
        ''' other amounts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettMode is a String and is passed through unchanged in both directions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettMode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCTranNetProceed is Decimal. Assigning a Double to it from calling code needs an
        ''' explicit conversion under Option Strict, which rounds to Decimal precision.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTranNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCNetInvAmt is stored independently of SCTranNetProceed. No accessor here derives one
        ''' from the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SellParcelID is text. This row type does not check it against the ParcelID column of any
        ''' other table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CshTrnAccruedValuation is typed Integer, not Decimal, so whole numbers only pass through
        ''' this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelAveFlag is a String. Flag values are stored as given, with no conversion to
        ''' Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ZeroRatePriceOK is also a String rather than a Boolean. Callers must compare the text
        ''' themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValMethod is a String accessor with the same null behaviour as the others: DBNull makes
        ''' the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RecalcTran is Short, limited to -32768 through 32767. A caller converting 40000 with
        ''' CShort gets OverflowException before the setter runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                ' The read converts the boxed cell to Short. If the value exceeds the Short range,
                ' VB's conversion throws OverflowException instead of wrapping.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UPFrCharRate is Double while UPFrCharAmt below is Decimal. A rate of 0.05 times an
        ''' amount of 1000D evaluates in VB as Double 50.0, not Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UPFrCharAmt and CpgUpFrAmt below are separate Decimal columns. Writing one does not
        ''' change the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseCommRate is Double, and its matching amount below is Decimal, the same rate/amount
        ''' type split as the UPFr pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseCommAmt is read as Decimal. Nothing here ties it to BaseCommRate, so each must be
        ''' set explicitly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CpgCommAmt is another independent Decimal column written with no validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ServiceFee is Decimal. A negative value is accepted, because no sign check exists in
        ''' this setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReleaseControl is returned as raw text with no interpretation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HWM is exposed exactly as named, as a Double, with no rounding on read or write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAgentCode is a String column with the same unchecked cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalComm is its own Decimal column. Reading it does not add up the other commission
        ''' amounts in this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComm() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TotalCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TotalCommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CapValue is the last accessor of this row type. Like every one before it, it converts
        ''' without testing IsNull, so a null cap throws on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapValueColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapValueColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' Only a DataTable can create a DataRowBuilder, so rows of this type are produced through
        ''' their table rather than built directly. Friend also keeps the constructor inside this
        ''' assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table, and Me.Table
            ' cannot be read before that.
            MyBase.New(rb)
            ' The owning table is cast once and cached, so every property below reaches its
            ' DataColumn without recasting. If the table is not of the expected typed class, this
            ' cast throws InvalidCastException.
            Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' qMasterFlag is read as Integer through the cached table reference set in the
        ''' constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Once construction has run, the cached table field is non-null, so the only
                ' failures left here are DBNull or an unconvertible value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate maps to VB Date, which is System.DateTime. A null date cannot be held by
        ''' that type, so reading one throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' The full DateTime is returned, including any time part and Kind the cell
                ' carries; the cast does not strip them.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is plain text, returned exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType is a String and is not checked against any list of product types in this
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are independent Date columns. Nothing
        ''' here enforces an order between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate follows the same Date pattern. A null cell throws on read rather than
        ''' yielding DateTime.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate is read as stored. No comparison with HistoryDate or PurchaseDate happens
        ''' in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is a String accessor with no trimming or case change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is returned as stored text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is the plain String parcel column of this table. It is separate from the
        ''' SellParcelID property of the other row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is Decimal, so fractional face values keep exact base-10 digits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC below are two separate Decimal columns. Setting one never recalculates
        ''' the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostFC reads with the same unchecked Decimal cast, throwing InvalidCastException on
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is stored independently of CostFC, and no relationship between the two is
        ''' enforced here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is returned as raw text. This accessor does not restrict it to known codes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue is a Decimal column. A null book value throws on read instead of becoming 0D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int has its own column, separate from BookValue. Writing either leaves the
        ''' other unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValue1IntColumn),Decimal)
            End Get
            Set
                ' This write follows the same indexer rules as every setter: change events fire,
                ' and RowState becomes Modified for an unchanged attached row.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValue1IntColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
