Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFIncomeDistEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFIncomeDistEventRow)
        
        ''' <summary>
        ''' Each ...Column property hands back the field that InitVars last bound and does no lookup
        ''' of its own, so it reflects the columns present at the last InitVars call.
        ''' DebuggerNonUserCode makes the debugger step over these getters under Just My Code.
        ''' qEventID takes ItemArray position 0 in the long Add overload, and FindByqEventID
        ''' searches by it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIDColumn() As Global.System.Data.DataColumn
            Get
                ' Passing this column to a row's indexer, as in row(table.qEventIDColumn), skips
                ' the name lookup that row("qEventID") performs on every access.
                Return Me.columnqEventID
            End Get
        End Property
        
        ''' <summary>
        ''' The long Add overload puts Description at position 1 and passes it as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' DistType is position 2 in the Add overload's value list and is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistType
            End Get
        End Property
        
        ''' <summary>
        ''' DistNo is position 3, and it is the only Integer parameter in the long Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistNo
            End Get
        End Property
        
        ''' <summary>
        ''' CashEPF is position 4 and is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashEPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashEPF
            End Get
        End Property
        
        ''' <summary>
        ''' qCompanyID is position 5, and qStockCode follows it at position 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' qStockCode is position 6 and is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' EntitlementDate is position 7, the first of six Date values that run from position 7 to
        ''' position 12 in the Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntitlementDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntitlementDate
            End Get
        End Property
        
        ''' <summary>
        ''' ExDate is position 8 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExDate
            End Get
        End Property
        
        ''' <summary>
        ''' AccDate is position 9 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        ''' <summary>
        ''' ReInvAccDate is position 10 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvAccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvAccDate
            End Get
        End Property
        
        ''' <summary>
        ''' PaymentDate is position 11 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
        ''' <summary>
        ''' ReInvestDate is position 12, the last of the six consecutive Date values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReInvestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReInvestDate
            End Get
        End Property
        
        ''' <summary>
        ''' GrossDistPerUnit is position 13 and is passed as a Double, so Double rounding applies to
        ''' its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossDistPerUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossDistPerUnit
            End Get
        End Property
        
        ''' <summary>
        ''' DistributionPerUnit is position 14 and is passed as a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistributionPerUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionPerUnit
            End Get
        End Property
        
        ''' <summary>
        ''' TotalUnits is position 15 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnits
            End Get
        End Property
        
        ''' <summary>
        ''' TaxRate is position 16 and is passed as a Double. It sits between two Decimal values,
        ''' TotalUnits and ReinvestAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        ''' <summary>
        ''' ReinvestAmt is position 17, the first of nine consecutive Decimal values that run
        ''' through NetDistAmount at position 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReinvestAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReinvestAmt
            End Get
        End Property
        
        ''' <summary>
        ''' DividendEqualization is position 18 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividendEqualizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividendEqualization
            End Get
        End Property
        
        ''' <summary>
        ''' TotalDistribution is position 19 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDistribution
            End Get
        End Property
        
        ''' <summary>
        ''' TaxableIncome is position 20 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableIncome
            End Get
        End Property
        
        ''' <summary>
        ''' LocalTaxation is position 21 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTaxation
            End Get
        End Property
        
        ''' <summary>
        ''' ForeignTaxation is position 22 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignTaxationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTaxation
            End Get
        End Property
        
        ''' <summary>
        ''' NonAllowableExp is position 23 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonAllowableExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonAllowableExp
            End Get
        End Property
        
        ''' <summary>
        ''' NonTaxableInc is position 24 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonTaxableIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonTaxableInc
            End Get
        End Property
        
        ''' <summary>
        ''' NetDistAmount is position 25, the last of the nine consecutive Decimal values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetDistAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetDistAmount
            End Get
        End Property
        
        ''' <summary>
        ''' NewUnitPrice is position 26, the first of three consecutive Double values that end with
        ''' WTHTaxRate at position 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewUnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewUnitPrice
            End Get
        End Property
        
        ''' <summary>
        ''' NAVBeforeDistribution is position 27 and is passed as a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVBeforeDistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAVBeforeDistribution
            End Get
        End Property
        
        ''' <summary>
        ''' WTHTaxRate is position 28 and is passed as a Double. Its neighbour WTHTaxAmt at position
        ''' 29 is a Decimal, so a swap between them would convert without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHTaxRate
            End Get
        End Property
        
        ''' <summary>
        ''' WTHTaxAmt is position 29 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHTaxAmt
            End Get
        End Property
        
        ''' <summary>
        ''' ReinvestUnit is position 30 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReinvestUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReinvestUnit
            End Get
        End Property
        
        ''' <summary>
        ''' WTHTaxUnit is position 31 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHTaxUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Status is position 32 and is passed as a String, with StatusDesc following at position
        ''' 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' StatusDesc is position 33 and is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusDesc
            End Get
        End Property
        
        ''' <summary>
        ''' LastExecRecCount is position 34 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastExecRecCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastExecRecCount
            End Get
        End Property
        
        ''' <summary>
        ''' TotalRecords is position 35 and is passed as a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalRecordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRecords
            End Get
        End Property
        
        ''' <summary>
        ''' StockCoID is position 36 and is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCoID
            End Get
        End Property
        
        ''' <summary>
        ''' LastKeyInBy is position 37, and LastKeyInDate follows it at position 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' LastKeyInDate is position 38 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' LastApprovedBy is position 39, and LastApprovedDate follows it at position 40.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastApprovedBy
            End Get
        End Property
        
        ''' <summary>
        ''' LastApprovedDate is position 40 and is passed as a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastApprovedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastApprovedDate
            End Get
        End Property
        
        ''' <summary>
        ''' TranCreateMethod is position 41, the last of the 42 values. A column added after it
        ''' needs a matching parameter at position 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCreateMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranCreateMethod
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count on every call, so a loop bound taken once goes stale if the loop
        ''' body adds or removes rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this can exceed the number of rows a screen shows. Browsable(False) keeps the
                ' property off designer property lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Because Item is the Default property, callers can write table(2) to get the third row in
        ''' Rows order. That order follows insertion and removal, not any sort, so sorted access
        ''' needs a DataView.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFIncomeDistEventRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The row
                ' returned may be in the Deleted state, and reading its values then throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),aaUTFIncomeDistEventRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents field. Declaring the event raises
        ''' nothing by itself, so these handlers run only where code calls RaiseEvent for the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFIncomeDistEventRowChanging As aaUTFIncomeDistEventRowChangeEventHandler
        
        ''' <summary>
        ''' All four events share the same handler delegate type, so one handler method can serve
        ''' all of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFIncomeDistEventRowChanged As aaUTFIncomeDistEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFIncomeDistEventRowDeleting As aaUTFIncomeDistEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFIncomeDistEventRowDeleted As aaUTFIncomeDistEventRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add sets the row's RowState to Added. The row stays Added through later edits until
        ''' AcceptChanges, which makes it Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFIncomeDistEventRow(ByVal row As aaUTFIncomeDistEventRow)
            ' The row must come from this table's NewRow and must not already be in a table. A row
            ' created by another table, or one already added, throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Rates, per-unit figures and prices are Double, so binary rounding applies. For example,
        ''' 0.1 is held as 0.1000000000000000055, while the Decimal amounts and unit counts keep
        ''' exact decimal digits. Compare Double values with a tolerance rather than with =.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaUTFIncomeDistEventRow( _
                    ByVal qEventID As String,  _
                    ByVal Description As String,  _
                    ByVal DistType As String,  _
                    ByVal DistNo As Integer,  _
                    ByVal CashEPF As String,  _
                    ByVal qCompanyID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal EntitlementDate As Date,  _
                    ByVal ExDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal ReInvAccDate As Date,  _
                    ByVal PaymentDate As Date,  _
                    ByVal ReInvestDate As Date,  _
                    ByVal GrossDistPerUnit As Double,  _
                    ByVal DistributionPerUnit As Double,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal TaxRate As Double,  _
                    ByVal ReinvestAmt As Decimal,  _
                    ByVal DividendEqualization As Decimal,  _
                    ByVal TotalDistribution As Decimal,  _
                    ByVal TaxableIncome As Decimal,  _
                    ByVal LocalTaxation As Decimal,  _
                    ByVal ForeignTaxation As Decimal,  _
                    ByVal NonAllowableExp As Decimal,  _
                    ByVal NonTaxableInc As Decimal,  _
                    ByVal NetDistAmount As Decimal,  _
                    ByVal NewUnitPrice As Double,  _
                    ByVal NAVBeforeDistribution As Double,  _
                    ByVal WTHTaxRate As Double,  _
                    ByVal WTHTaxAmt As Decimal,  _
                    ByVal ReinvestUnit As Decimal,  _
                    ByVal WTHTaxUnit As Decimal,  _
                    ByVal Status As String,  _
                    ByVal StatusDesc As String,  _
                    ByVal LastExecRecCount As Decimal,  _
                    ByVal TotalRecords As Decimal,  _
                    ByVal StockCoID As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal LastApprovedBy As String,  _
                    ByVal LastApprovedDate As Date,  _
                    ByVal TranCreateMethod As String) As aaUTFIncomeDistEventRow
            ' NewRow gives a detached row holding column defaults. It joins the table only at
            ' Rows.Add below, so an exception before that point leaves the table untouched. The
            ' CType relies on this table's NewRow producing aaUTFIncomeDistEventRow.
            Dim rowaaUTFIncomeDistEventRow As aaUTFIncomeDistEventRow = CType(Me.NewRow,aaUTFIncomeDistEventRow)
            ' ItemArray assigns values by position, not by name, so this list must follow the
            ' table's column order exactly. That is the same order InitVars binds, 42 values from
            ' qEventID to TranCreateMethod. Moving one parameter or one column shifts every later
            ' value into the wrong column. Because Double and Decimal convert into each other,
            ' swapping TaxRate and ReinvestAmt, for example, could store a rate as an amount
            ' without any error being raised.
            Dim columnValuesArray() As Object = New Object() {qEventID, Description, DistType, DistNo, CashEPF, qCompanyID, qStockCode, EntitlementDate, ExDate, AccDate, ReInvAccDate, PaymentDate, ReInvestDate, GrossDistPerUnit, DistributionPerUnit, TotalUnits, TaxRate, ReinvestAmt, DividendEqualization, TotalDistribution, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, NetDistAmount, NewUnitPrice, NAVBeforeDistribution, WTHTaxRate, WTHTaxAmt, ReinvestUnit, WTHTaxUnit, Status, StatusDesc, LastExecRecCount, TotalRecords, StockCoID, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, TranCreateMethod}
            ' Each value is converted to its column's type here, and one that cannot be converted
            ' throws before the row is added. Every non-string parameter is a non-nullable Date,
            ' Double or Decimal, so this overload cannot leave those columns null. Passing Nothing
            ' for a Date stores 1 January 0001, not DBNull. To keep such a column empty, take a
            ' row from NewRow, set only the wanted columns, and add it with the single-row
            ' overload.
            rowaaUTFIncomeDistEventRow.ItemArray = columnValuesArray
            ' Adding checks the table's constraints. While constraints are enforced and qEventID
            ' is the primary key, a second row with an existing ID throws ConstraintException and
            ' the table keeps its earlier rows unchanged.
            Me.Rows.Add(rowaaUTFIncomeDistEventRow)
            ' The returned row is the one now held by the table, not a copy, so setting its fields
            ' later edits the stored row directly.
            Return rowaaUTFIncomeDistEventRow
        End Function
        
        ''' <summary>
        ''' Find uses the primary key's index, so its cost does not grow row by row the way a scan
        ''' through Item would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventID(ByVal qEventID As String) As aaUTFIncomeDistEventRow
            ' Rows.Find searches the table's primary key, so this is a lookup by ID only while
            ' that key is the single qEventID column. With no primary key Find throws
            ' MissingPrimaryKeyException, and with a key of more columns it throws
            ' ArgumentException. When no row has the ID, Nothing comes back, so callers must check
            ' before use. String key comparison follows the table's CaseSensitive setting, so with
            ' the default of False, "ab1" also finds "AB1".
            Return CType(Me.Rows.Find(New Object() {qEventID}),aaUTFIncomeDistEventRow)
        End Function
        
        ''' <summary>
        ''' The return type stays DataTable to match the base signature, so callers must cast the
        ''' result to aaUTFIncomeDistEventDataTable to reach the typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast succeeds only because CreateInstance returns this typed table.
            Dim cln As aaUTFIncomeDistEventDataTable = CType(MyBase.Clone,aaUTFIncomeDistEventDataTable)
            ' MyBase.Clone copies the schema into a new table built by CreateInstance, but not the
            ' rows. InitVars rebinds the column fields to the columns the copy actually holds.
            ' Without it, the ...Column properties on the clone would return Nothing or columns
            ' that are not the clone's own.
            cln.InitVars
            ' The copy is empty and belongs to no DataSet. Rows reach it through ImportRow or
            ' LoadDataRow, which copy values rather than moving the original rows.
            Return cln
        End Function
        
        ''' <summary>
        ''' CreateInstance is Protected, so outside code cannot call it directly. The base DataTable
        ''' calls it whenever it needs a fresh table of the same type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone depends on this override. The base class creates the copy through
            ' CreateInstance, so returning any other table type makes the CType in Clone throw
            ' InvalidCastException.
            Return New aaUTFIncomeDistEventDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars is Friend, so code in the same assembly can call it after changing the Columns
        ''' collection. It only reassigns fields, so calling it again does no harm, and it refreshes
        ''' any field still pointing at a removed column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing when no column has that name. A misspelt or renamed
            ' column therefore leaves its field Nothing without any error here. The failure
            ' surfaces later as a NullReferenceException wherever the matching ...Column property
            ' is used.
            Me.columnqEventID = MyBase.Columns("qEventID")
            ' Lookup by name falls back to a case-insensitive match, so a column named "qeventid"
            ' would still bind here when no exact match exists.
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDistType = MyBase.Columns("DistType")
            Me.columnDistNo = MyBase.Columns("DistNo")
            Me.columnCashEPF = MyBase.Columns("CashEPF")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
            Me.columnExDate = MyBase.Columns("ExDate")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnReInvAccDate = MyBase.Columns("ReInvAccDate")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnReInvestDate = MyBase.Columns("ReInvestDate")
            ' Each assignment pairs a field with the same-named column. Swapping two names, say
            ' GrossDistPerUnit and DistributionPerUnit, compiles and runs but makes each property
            ' return the other's column.
            Me.columnGrossDistPerUnit = MyBase.Columns("GrossDistPerUnit")
            Me.columnDistributionPerUnit = MyBase.Columns("DistributionPerUnit")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnReinvestAmt = MyBase.Columns("ReinvestAmt")
            Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
            Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
            Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
            Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
            Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
            Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
            Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
            Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
            Me.columnNewUnitPrice = MyBase.Columns("NewUnitPrice")
            Me.columnNAVBeforeDistribution = MyBase.Columns("NAVBeforeDistribution")
            Me.columnWTHTaxRate = MyBase.Columns("WTHTaxRate")
            Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
            Me.columnReinvestUnit = MyBase.Columns("ReinvestUnit")
            Me.columnWTHTaxUnit = MyBase.Columns("WTHTaxUnit")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatusDesc = MyBase.Columns("StatusDesc")
            Me.columnLastExecRecCount = MyBase.Columns("LastExecRecCount")
            Me.columnTotalRecords = MyBase.Columns("TotalRecords")
            Me.columnStockCoID = MyBase.Columns("StockCoID")
            Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
            Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
            Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
            Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            ' This is the last of the 42 lookups and matches the last value in the Add overload's
            ' list. A column added to the schema needs a field lookup here and a value at the same
            ' position in that list.
            Me.columnTranCreateMethod = MyBase.Columns("TranCreateMethod")
        End Sub
        
    End Class
    
End Class
End Namespace
