Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Data

Namespace RS_CALSAVODer
    
    Partial Public Class dsCALSAVODer
        Inherits DataSet
        
        Partial Public Class aaDerEventMngtCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' FlKIPricePerc exposes one Double column of the row through the row's table
            ''' reference. DebuggerNonUserCodeAttribute makes the debugger, with Just My Code on,
            ''' step over this accessor, so an exception thrown inside it is reported at the calling
            ''' line. GeneratedCodeAttribute marks the member as produced by the typed DataSet
            ''' generator. The same two attributes sit on every member below and mean the same
            ''' there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlKIPricePerc() As Double
                Get
                    ' The stored value is cast straight to Double with no check for DBNull.
                    ' Reading a knock-in percentage that was never filled in throws
                    ' InvalidCastException rather than returning 0.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKIPricePercColumn),Double)
                End Get
                Set
                    ' The DataRow indexer converts the value to the column's type and raises the
                    ' table's column and row change events before the value is kept. A value it
                    ' cannot convert throws there, not here.
                    Me(Me.tableaaDerEventMngtCalsavo.FlKIPricePercColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FlKIPrice is a Double like FlKIPricePerc, so its values are binary fractions: 0.1 +
            ''' 0.2 gives 0.30000000000000004, and an equality test between a computed price and a
            ''' stored one can fail where a small tolerance would pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FlKIPrice() As Double
                Get
                    ' Me(column) reads the Default version of the value. Between BeginEdit and
                    ' EndEdit that is the proposed value already assigned, and otherwise the
                    ' current one, so a read inside an open edit returns the new value before it
                    ' is committed.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKIPriceColumn),Double)
                End Get
                Set
                    ' Without an open BeginEdit each assignment is an edit of its own. An attached
                    ' Unchanged row becomes Modified at once, while a row that was built but not
                    ' yet added to the table stays Detached and takes the value with no state
                    ' change.
                    Me(Me.tableaaDerEventMngtCalsavo.FlKIPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy returns the column text exactly as stored, with no trimming or case change,
            ''' so trailing spaces in the stored value come back with it and "AB " does not equal
            ''' "AB".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' A DBNull column cannot be cast to String either, so an empty KeyInBy does
                    ' not read back as Nothing or an empty string; it throws.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.KeyInByColumn),String)
                End Get
                Set
                    ' If the column's MaxLength is set, a longer string throws ArgumentException
                    ' here. With the default MaxLength of -1, a string of any length is taken.
                    Me(Me.tableaaDerEventMngtCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate is a full Date with a time of day, so a value set from Now at 14:30 is not
            ''' equal to one set from Today, which is midnight. Compare the .Date parts when only
            ''' the day counts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Date is a value type and has no null, so a missing entry date throws on read
                    ' instead of giving a default date.
                    Return CType(Me(Me.tableaaDerEventMngtCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' Date cannot hold Nothing, so assigning an unset Date variable stores
                    ' Date.MinValue as a real value rather than DBNull, and the column then reads
                    ' as filled.
                    Me(Me.tableaaDerEventMngtCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDerSecurityPdfRow
            Inherits DataRow
            
            ''' <summary>
            ''' Every property in this class reaches its column through this field, so it must refer
            ''' to the owning table before any property is read or written. Only the constructor
            ''' assigns it.
            ''' </summary>
            Private tableaaDerSecurityPdf As aaDerSecurityPdfDataTable
            
            ''' <summary>
            ''' The constructor is Friend, so only code in this assembly can call it. DataRowBuilder
            ''' has no public constructor, so rows of this class come into being only when the table
            ''' creates a row from its builder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor ties the row to the builder's table and a record slot but
                ' does not add it to Rows. The new row is therefore Detached, and it appears
                ' neither in Rows nor in Select results until it is added.
                MyBase.New(rb)
                ' The base constructor must run first because it attaches the row to the builder's
                ' table, and Me.Table is only available after that. The cast throws
                ' InvalidCastException when that table is not an aaDerSecurityPdfDataTable, so
                ' rows of this class can only be built through that table.
                Me.tableaaDerSecurityPdf = CType(Me.Table,aaDerSecurityPdfDataTable)
            End Sub
            
            ''' <summary>
            ''' qDerLink is a String column. A caller compiled with Option Strict Off may assign a
            ''' number to it, and the conversion then happens at the call site: 12 is stored as the
            ''' text "12", and 1.5 as "1.5" under a culture that uses a period for decimals.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    ' All getters in this class follow one rule: a column holding DBNull throws
                    ' InvalidCastException on read, whatever the property's type. Callers must
                    ' check the column for DBNull before reading an optional value.
                    Return CType(Me(Me.tableaaDerSecurityPdf.qDerLinkColumn),String)
                End Get
                Set
                    ' Once the row has been added and AcceptChanges has run, assigning here keeps
                    ' the previous text as the Original version. That text stays readable with
                    ' Me(column, DataRowVersion.Original) until the next AcceptChanges, and
                    ' RejectChanges puts it back.
                    Me(Me.tableaaDerSecurityPdf.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Visual Basic's = on strings follows Option Compare, which is Binary unless the
            ''' project sets otherwise, so "ab" and "AB" are unequal when code matches on
            ''' qStockCode. DataTable.Select instead follows the table's CaseSensitive setting,
            ''' which is false by default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Strings cannot be changed in place, so a caller holding the returned text
                    ' cannot alter the row through it. The row changes only through the setter.
                    Return CType(Me(Me.tableaaDerSecurityPdf.qStockCodeColumn),String)
                End Get
                Set
                    ' The table raises ColumnChanging before the value is kept, and a handler may
                    ' replace e.ProposedValue there. The stored text can therefore differ from
                    ' what was assigned, so read the property back when the exact stored value
                    ' matters.
                    Me(Me.tableaaDerSecurityPdf.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qDerType accepts any text the column allows; nothing in this property limits it to a
            ''' fixed set of codes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.qDerTypeColumn),String)
                End Get
                Set
                    ' If a primary key or unique constraint covers this column and constraints are
                    ' enforced, assigning a value that another row already holds throws
                    ' ConstraintException here. Inside BeginEdit the check waits until EndEdit.
                    Me(Me.tableaaDerSecurityPdf.qDerTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode is a String column with the same read and write rules as the other text
            ''' properties of this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.qCPCodeColumn),String)
                End Get
                Set
                    ' Writing to a row that was deleted but not yet accepted throws
                    ' DeletedRowInaccessibleException, just as reading does. Calling RejectChanges
                    ' on the row returns it to a state in which it can be written again.
                    Me(Me.tableaaDerSecurityPdf.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exchange keeps whatever text is assigned. An empty string is a real stored value and
            ''' differs from DBNull, and only the empty string can come back through this getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Exchange() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.ExchangeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.ExchangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IssueDate is one of three Date columns here, with GuaranteedEndDate and
            ''' MaturityDate. Nothing in this class checks that IssueDate comes before the other
            ''' two, so any order between them must be kept by callers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssueDate() As Date
                Get
                    ' The getter converts with Visual Basic's Object-to-Date rules. If the column
                    ' ever held text, that text would be parsed with the current culture, so the
                    ' same string could give different days on differently configured machines.
                    Return CType(Me(Me.tableaaDerSecurityPdf.IssueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.IssueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two of these dates gives a TimeSpan whose Days counts whole days only:
            ''' values 90 days and 6 hours apart give Days = 90 and TotalDays = 90.25.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GuaranteedEndDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.GuaranteedEndDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.GuaranteedEndDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date comparisons order by ticks, so a MaturityDate at noon is later than a
            ''' GuaranteedEndDate at midnight of the same day.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple is a Double multiplier. Multiplying it by one of the Decimal deposits
            ''' converts the Decimal to Double, because Decimal widens to Double, so the product is
            ''' a Double and loses Decimal's exact base-ten digits unless fPriceMultiple is
            ''' converted with CDec first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' Multiples, strike and rate are Double while deposits and fees are Decimal.
                    ' With Option Strict Off, mixing them converts implicitly, and a Double above
                    ' about 7.9E+28, such as 1E+30, throws OverflowException when it is turned
                    ' into a Decimal.
                    Return CType(Me(Me.tableaaDerSecurityPdf.fPriceMultipleColumn),Double)
                End Get
                Set
                    ' The setter takes NaN and infinity without complaint. Double.NaN stored here
                    ' is unequal even to itself, so testing the read value with = against NaN is
                    ' always False, and Double.IsNaN is needed to detect it.
                    Me(Me.tableaaDerSecurityPdf.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iContractMultiple is an Integer. Integer division with \ truncates toward zero, so 7
            ''' \ 2 is 3, while / on two Integers gives the Double 3.5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iContractMultiple() As Integer
                Get
                    ' An Integer property holds -2147483648 to 2147483647, and a stored value
                    ' outside that range throws OverflowException on read rather than being
                    ' truncated.
                    Return CType(Me(Me.tableaaDerSecurityPdf.iContractMultipleColumn),Integer)
                End Get
                Set
                    ' Visual Basic checks Integer arithmetic for overflow unless the project turns
                    ' that off. Multiplying two of these counts, such as 50000 * 50000, which is
                    ' 2,500,000,000, therefore throws OverflowException rather than wrapping.
                    Me(Me.tableaaDerSecurityPdf.iContractMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal division rounds at 28 or 29 significant digits, so 1D / 3D gives
            ''' 0.3333333333333333333333333333, and multiplying that by 3 gives
            ''' 0.9999999999999999999999999999, not 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnSpotMthDep() As Decimal
                Get
                    ' Deposits and fees are Decimal, so sums of money amounts stay exact in base
                    ' ten. For example, adding 0.10 ten times gives exactly 1.00, where Double
                    ' gives 0.9999999999999999.
                    Return CType(Me(Me.tableaaDerSecurityPdf.mnSpotMthDepColumn),Decimal)
                End Get
                Set
                    ' Decimal keeps its scale, so 1.50D and 1.5D are equal under = although
                    ' ToString shows them as 1.50 and 1.5.
                    Me(Me.tableaaDerSecurityPdf.mnSpotMthDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' mnBackMthDep shares the Decimal range of the other deposit fields, about plus or
            ''' minus 7.9E+28. A sum beyond that throws OverflowException instead of losing
            ''' precision silently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnBackMthDep() As Decimal
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.mnBackMthDepColumn),Decimal)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.mnBackMthDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Decimal rounds half to even by default, so 2.345D rounded to two
            ''' places gives 2.34 and 2.355D gives 2.36. MidpointRounding.AwayFromZero gives 2.35
            ''' for the first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnSpreadDep() As Decimal
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.mnSpreadDepColumn),Decimal)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.mnSpreadDepColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal cannot hold NaN or infinity, so unlike the Double properties, any value this
            ''' getter returns is a finite number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property mnClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.mnClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.mnClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in the setter compares this limit with other columns or rejects negative
            ''' values; any Integer the column accepts is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMaxContractLimit() As Integer
                Get
                    ' If the column ever held a non-integral number, the Object-to-Integer
                    ' conversion used here would round half to even, so 2.5 would read as 2 and
                    ' 3.5 as 4.
                    Return CType(Me(Me.tableaaDerSecurityPdf.iMaxContractLimitColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.iMaxContractLimitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are String columns read and written as text. No
            ''' mapping to an enumeration is done here, so any spelling or case variant that is
            ''' assigned is kept as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaOptType_PutCall() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.vaOptType_PutCallColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.vaOptType_PutCallColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaOptType_AE() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.vaOptType_AEColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.vaOptType_AEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Double also rounds half to even by default, and many decimals are
            ''' not exact in binary, so 2.675 rounded to two places gives 2.67, not 2.68.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fStrikePrice() As Double
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.fStrikePriceColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.fStrikePriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaLinkedAsset is plain text with the same rules as the other String columns; nothing
            ''' here parses it or checks it against another column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaLinkedAsset() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.vaLinkedAssetColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.vaLinkedAssetColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Double range reaches about 1.8E+308, so compounding with fIntRate does not throw
            ''' when it grows too large but becomes infinity instead; for example, 10 ^ 400
            ''' evaluates to positive infinity.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fIntRate() As Double
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.fIntRateColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.fIntRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date holds ticks from year 1 to year 9999, so adding days to a value read here past
            ''' that upper end throws ArgumentOutOfRangeException rather than wrapping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dtLCD() As Date
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.dtLCDColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.dtLCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date read here may carry Kind Unspecified. Calling ToUniversalTime on such a value
            ''' treats it as local time and shifts it by the machine's offset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dtNCD() As Date
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.dtNCDColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.dtNCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCurrencyCode, qFloatCurrency and qCurrencyPair are separate String columns. Setting
            ''' one does not update the others, so keeping them consistent is left to callers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaFloatIndex is kept as text, and nothing here parses or validates it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaFloatIndex() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.vaFloatIndexColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.vaFloatIndexColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iFrecuency is a plain Integer column, with no range or set of allowed values
            ''' enforced in this class, so zero and negative numbers are stored like any other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iFrecuency() As Integer
                Get
                    ' If a caller divides by this value and it is 0, the / operator gives the
                    ' Double infinity, for example 12 / 0, while 12 \ 0 throws
                    ' DivideByZeroException.
                    Return CType(Me(Me.tableaaDerSecurityPdf.iFrecuencyColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.iFrecuencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Basis is an Integer column whose values this class neither checks nor interprets.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Basis() As Integer
                Get
                    ' A caller compiled with Option Strict Off can pass Basis where a Short is
                    ' expected. That conversion throws OverflowException at run time if the value
                    ' exceeds 32767.
                    Return CType(Me(Me.tableaaDerSecurityPdf.BasisColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.BasisColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFloatCurrency() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.qFloatCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.qFloatCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iCalcMethod is a 16-bit Short, unlike the Integer columns above, so any Integer
            ''' copied into it must fit the Short range.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iCalcMethod() As Short
                Get
                    ' If the stored value lies outside -32768 to 32767, this cast throws
                    ' OverflowException rather than wrapping around.
                    Return CType(Me(Me.tableaaDerSecurityPdf.iCalcMethodColumn),Short)
                End Get
                Set
                    ' The setter's parameter is a Short, so a caller under Option Strict Off
                    ' passing an Integer such as 40000 gets OverflowException at the call site
                    ' before the row is touched.
                    Me(Me.tableaaDerSecurityPdf.iCalcMethodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyPair() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.qCurrencyPairColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.qCurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding two Short values in Visual Basic gives a Short, so summing 30000 and 10000
            ''' read from Short properties throws OverflowException; widening with CInt first gives
            ''' 40000.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iTotalObsPeriod() As Short
                Get
                    ' The same Short range rule applies: a stored count outside -32768 to 32767
                    ' throws on read.
                    Return CType(Me(Me.tableaaDerSecurityPdf.iTotalObsPeriodColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.iTotalObsPeriodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DerDescription is free text with no length check here beyond any MaxLength the
            ''' column sets, which the setter enforces as described for KeyInBy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DerDescription() As String
                Get
                    Return CType(Me(Me.tableaaDerSecurityPdf.DerDescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDerSecurityPdf.DerDescriptionColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerTypeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for changes to an aaDerTypeCalsavoRow, holding the affected row and what was
            ''' done to it. Both are fixed when the object is built and exposed read-only, so a
            ''' handler cannot point the event at another row.
            ''' </summary>
            Private eventRow As aaDerTypeCalsavoRow
            
            ''' <summary>
            ''' The action tells handlers whether the row was added, changed, deleted, committed or
            ''' rolled back. After a delete, the row's current values can no longer be read, and the
            ''' typed properties throw DeletedRowInaccessibleException.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the event data for one row change. Both arguments are kept as given, and
            ''' nothing checks that the action matches the row's RowState, so a caller can pair any
            ''' row with any action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerTypeCalsavoRow, ByVal action As DataRowAction)
                ' The parameterless EventArgs constructor sets up nothing that Row or Action
                ' depends on, so its order relative to the two assignments has no visible effect.
                MyBase.New
                ' The row is kept as given with no null check, so Row returns Nothing if the
                ' caller passed Nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row hands back the stored reference rather than a snapshot. A handler therefore
            ''' reads the row's values as they are at the moment of reading, and any assignment made
            ''' through it edits that row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerTypeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration in which Delete is 1, Change 2, Rollback 4,
            ''' Commit 8 and Add 16, so a test such as (Action And DataRowAction.Change) &lt;&gt; 0
            ''' still holds if combined values are passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerCurHedgeRatioCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerCurHedgeRatioCalsavoRow changes. It holds the row and action exactly
            ''' as passed to the constructor, and they are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerCurHedgeRatioCalsavoRow
            
            ''' <summary>
            ''' Holds the action exactly as passed to the constructor; DataRowAction.Nothing, value
            ''' 0, is accepted like any other.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The constructor only stores its two arguments, so building one of these has no
            ''' effect on the row or its table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerCurHedgeRatioCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row reference given to the constructor unchanged, so it is Nothing
            ''' whenever Nothing was passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerCurHedgeRatioCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action returns the value set at construction every time it is read, since no member
            ''' writes eventAction afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFwdCurveHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDORDAVIOFwdCurveHstRow changes, passed to
            ''' aaDORDAVIOFwdCurveHstRowChangeEventHandler. The row and action cannot change after
            ''' construction.
            ''' </summary>
            Private eventRow As aaDORDAVIOFwdCurveHstRow
            
            ''' <summary>
            ''' The action is stored with the row so that handlers need not infer it from RowState.
            ''' After AcceptChanges, RowState is Unchanged both for a row that was added and for one
            ''' that was modified, so RowState alone cannot tell them apart.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Constructing this object raises nothing; it only packages the row and action in the
            ''' form aaDORDAVIOFwdCurveHstRowChangeEventHandler expects as its second argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFwdCurveHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFwdCurveHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvaaDerSecurityPDFSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for pvaaDerSecurityPDFSelectRow changes. It holds the row and action
            ''' exactly as passed in and never changes them afterwards.
            ''' </summary>
            Private eventRow As pvaaDerSecurityPDFSelectRow
            
            ''' <summary>
            ''' A Rollback action means the row's changes were reverted, so values read through Row
            ''' at that point are the restored ones rather than those last assigned.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Nothing here checks which table the row belongs to, so event data can also be built
            ''' for a detached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvaaDerSecurityPDFSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvaaDerSecurityPDFSelectRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerAttributeCodeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerAttributeCodeCalsavoRow changes. The row and action are set once in
            ''' the constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerAttributeCodeCalsavoRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerAttributeCodeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerAttributeCodeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerAttributeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerAttributeCalsavoRow changes. The row and action are set once in the
            ''' constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerAttributeCalsavoRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerAttributeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerAttributeCalsavoRow
                Get
                    ' The getter returns the same reference for the life of this object, since
                    ' eventRow is private and written only in the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerUnderlyingCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerUnderlyingCalsavoRow changes. The row and action are set once in the
            ''' constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerUnderlyingCalsavoRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerUnderlyingCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerUnderlyingCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Reading Action never touches the row, so the action stays readable after a
                    ' delete, when the typed properties of Row no longer are.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerCouponEventMngtCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerCouponEventMngtCalsavoRow changes. The row and action are set once
            ''' in the constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerCouponEventMngtCalsavoRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerCouponEventMngtCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerCouponEventMngtCalsavoRow
                Get
                    ' A handler that keeps this Row for later also sees any later changes, because
                    ' the reference points at the row object itself and not at values taken when
                    ' the event data was built.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerEventMngtCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for knock-in event rows of type aaDerEventMngtCalsavoRow. If the action is a
            ''' delete, reading FlKIPrice or the other typed properties from Row throws, because the
            ''' current values are gone.
            ''' </summary>
            Private eventRow As aaDerEventMngtCalsavoRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row's typed properties, such as FlKIPrice, are read only when a handler asks for
            ''' them through Row, not when this object is built.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerEventMngtCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerEventMngtCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDerSecurityPdfRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Event data for aaDerSecurityPdfRow changes. The row and action are set once in the
            ''' constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As aaDerSecurityPdfRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDerSecurityPdfRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row returns the typed aaDerSecurityPdfRow, so a handler can read its typed
            ''' properties without a cast; those properties carry the DBNull and range rules
            ''' described on aaDerSecurityPdfRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDerSecurityPdfRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored value. An equality test against a single member, such as
                    ' Action = DataRowAction.Add, is False when a combined flags value was passed
                    ' in.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Handlers get the raising object as sender and an aaDORDAVIOFwdCurveHstRowChangeEvent carrying
        ''' the changed row and the action taken on it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFwdCurveHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFwdCurveHstRowChangeEvent)
        
    End Class
    
End Namespace
