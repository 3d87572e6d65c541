Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RptUPricingTrnSelectByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RptUPricingTrnSelectByDateRow)
            
            ''' <summary>
            ''' Each column property returns the DataColumn held in a field of this table, so every
            ''' call gives the same instance. Passing it to a row indexer, as in
            ''' row(table.TaxCalcMethodColumn), skips the name lookup that row("TaxCalcMethod")
            ''' does. If the property is removed or renamed, callers fail to compile instead of
            ''' failing at run time. DebuggerNonUserCode makes the debugger step over these getters
            ''' when only user code is debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is returned as it is, with no null check. If it holds Nothing,
                    ' this returns Nothing, and a later row(column) call throws
                    ' ArgumentNullException rather than failing here.
                    Return Me.columnTaxCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' RebateMethod is one of four separate Method columns here, with TaxCalcMethod,
            ''' UnitCreationMethod and UPMethod. Code that branches on one of them must read that
            ''' column itself. A value written to one is never copied to the others by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' The reference is the table's live column object. Setting its Caption,
                    ' DefaultValue or other properties through it changes the table for every
                    ' other caller that holds the same reference.
                    Return Me.columnRebateMethod
                End Get
            End Property
            
            ''' <summary>
            ''' UnitCreationMethod and UnitCreationSettLag share a prefix but are two columns.
            ''' Neither getter reads or checks the other, so a caller that needs both must fetch
            ''' both references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this reference to row.IsNull(column) tests for DBNull in this column
                    ' without a name lookup. A row value that was never set and has no default
                    ' reads as DBNull.Value, not Nothing, so test for it before a typed
                    ' conversion.
                    Return Me.columnUnitCreationMethod
                End Get
            End Property
            
            ''' <summary>
            ''' UnitCreationSettLag has a partner, UnitCancellationSettLag, declared further down. A
            ''' caller that reads one of the pair for the other direction needs its own column
            ''' reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    ' Using this reference with a row from a different table instance throws
                    ' ArgumentException. That includes a Copy or Clone of this table, because each
                    ' table holds its own column objects.
                    Return Me.columnUnitCreationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' CloseFlag is separate from ForeignFlag, ExtFlag and CalcFlag, and from the GSTFlag
            ''' columns. Each flag has its own field and its own column, and this getter derives
            ''' none of them from another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter hands back the column, not a value, and touches no row. It
                    ' therefore works the same on an empty table as on a full one. Reading a
                    ' stored value still takes row(column).
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            ''' <summary>
            ''' PubPriceRnding and PublishPriceRoundOption are separate columns with separate
            ''' fields. Changing one does not change the other, and a search for one name will not
            ''' find the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PubPriceRndingColumn() As Global.System.Data.DataColumn
                Get
                    ' String lookups, DataView Sort strings, Select filters and Compute
                    ' expressions match on ColumnName. If ColumnName is changed through this
                    ' reference, those break while this property keeps working.
                    Return Me.columnPubPriceRnding
                End Get
            End Property
            
            ''' <summary>
            ''' Several Ovr columns match a column without the prefix, such as OvrPerfFee and
            ''' PerfFee, or OvrDistribution and Distribution. Each has its own field, so code that
            ''' reads one of a pair does not see the other's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading this column gives only its stored value. Nothing in the getter falls
                    ' back to the unprefixed partner when a row holds DBNull here.
                    Return Me.columnOvrMngFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrMngRebate and OneDayMngRebate are two different columns. A row can hold a value
            ''' in either, both or neither, and a change to one leaves the other as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngRebateColumn() As Global.System.Data.DataColumn
                Get
                    ' Calling the getter inside a loop over many rows costs only a field read.
                    ' Caching the reference in a local once gives the same object.
                    Return Me.columnOvrMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' The TrusteeFee values here spread over OvrTrusteeFee, GSTTrusteeFee and
            ''' GSTFlagTrusteeFee. These are three columns with three fields, and none of the three
            ''' getters reads the other two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' row(column, DataRowVersion.Original) with this reference reads the value
                    ' held when AcceptChanges last ran. For a row added since then there is no
                    ' Original version, and the read throws VersionNotFoundException.
                    ' row.HasVersion can check this first.
                    Return Me.columnOvrTrusteeFee
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFee values sit in five distinct columns: OvrCustodianFee,
            ''' OneDayCustodianFee, CustodianFeeAmt, GSTCustodianFee and GSTFlagCustodianFee. A
            ''' change to how custodian fees are read needs each of them checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing with row(column) = value through this reference raises the table's
                    ' ColumnChanging and ColumnChanged events, the same as a write by name.
                    Return Me.columnOvrCustodianFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrTaxIncToday and OvrTaxDefToday are a pair of separate columns. Code that writes
            ''' one does not touch the other, so each needs its own read or write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTaxIncTodayColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting an Expression on the returned column makes it computed and
                    ' read-only. Writes through row(column) then throw ReadOnlyException.
                    Return Me.columnOvrTaxIncToday
                End Get
            End Property
            
            ''' <summary>
            ''' This getter has the same shape as its partner above and differs only in the field it
            ''' returns. Swapping the two references compiles but reads the other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTaxDefTodayColumn() As Global.System.Data.DataColumn
                Get
                    ' A Nothing result can only come from the field. DBNull stored in a row never
                    ' makes this getter return Nothing.
                    Return Me.columnOvrTaxDefToday
                End Get
            End Property
            
            ''' <summary>
            ''' DistriStatus, Distribution and OvrDistribution are three separate columns. A status
            ''' stored here is not updated when either distribution amount changes in the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistriStatusColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.IndexOf with this reference gives the same number as its Ordinal.
                    ' Once the column is removed from the table, both give -1.
                    Return Me.columnDistriStatus
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy sit side by side but are independent columns. Writing one
            ''' leaves the other unchanged, so a caller that records both must set each.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' ReadOnly on the property declaration only stops the property itself from
                    ' being assigned. The column it returns still accepts writes unless its own
                    ' ReadOnly flag is set.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Comparing two column references with Is shows whether they are the same
                    ' object. That holds for repeated calls on one table, but not for calls on two
                    ' table instances.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' FundPrefixMap and RefFundCode are distinct columns, and neither getter links their
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            ''' <summary>
            ''' ForeignFlag sits apart from qCurrencyCode, ExchgRate and UnitRatio. The table holds
            ''' each in its own column, and this getter reads none of the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Among these properties, seven carry PerfFee in their names: GrossPerfFeePrice,
            ''' PerfFee, PerfFeeBF, PerfFeeRate, OvrPerfFee, GSTPerfFee and GSTFlagPerfFee. Each
            ''' getter returns only its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossPerfFeePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossPerfFeePrice
                End Get
            End Property
            
            ''' <summary>
            ''' HWM is returned the same way as every other column. The getter reads nothing from
            ''' GrossPerfFeePrice or any other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            ''' <summary>
            ''' The getter only hands back the column. Any relation between CheckVal and other
            ''' values in the row is not kept by this code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValColumn() As Global.System.Data.DataColumn
                Get
                    ' DataType on the returned column gives the type rows store here. Writing a
                    ' value that cannot be converted to that type throws ArgumentException.
                    Return Me.columnCheckVal
                End Get
            End Property
            
            ''' <summary>
            ''' GAVx, NAVx and NAVAdj are three separate columns. This code keeps no relation among
            ''' them, so a change to one is not carried to the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGAVx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVxColumn() As Global.System.Data.DataColumn
                Get
                    ' Once the table holds data, changing DataType through this reference throws
                    ' ArgumentException. Settle the column type before rows are loaded.
                    Return Me.columnNAVx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVAdjColumn() As Global.System.Data.DataColumn
                Get
                    ' AllowDBNull on the returned column decides whether DBNull may be stored.
                    ' When it is False, such a write throws NoNullAllowedException.
                    Return Me.columnNAVAdj
                End Get
            End Property
            
            ''' <summary>
            ''' The BF columns match same-named columns without the suffix: OthCharges1,
            ''' OthCharges2, LicensesFees, PerfFee and GSTRevCharge. They are separate DataColumn
            ''' instances, so a value in one never appears in the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1BFColumn() As Global.System.Data.DataColumn
                Get
                    ' Every column property returns the same type, DataColumn. Passing a BF
                    ' reference where its plain partner is meant compiles cleanly but reads the
                    ' other column's data.
                    Return Me.columnOthCharges1BF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2BFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges2BF
                End Get
            End Property
            
            ''' <summary>
            ''' LicensesFeesBF keeps the plural spelling, like LicensesFees and GSTLicensesFees.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicensesFeesBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicensesFeesBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    ' The value read through this reference is only this column's value. It is not
                    ' summed with or checked against PerfFee in the same row.
                    Return Me.columnPerfFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeBFColumn() As Global.System.Data.DataColumn
                Get
                    ' DefaultValue set on the returned column applies to rows created after it is
                    ' set. Rows that already exist keep their stored values.
                    Return Me.columnGSTRevChargeBF
                End Get
            End Property
            
            ''' <summary>
            ''' The OneDay columns are distinct from the plain fee columns such as CustodianFeeAmt.
            ''' Read the one the calculation needs by its own property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OneDayMngRebateColumn() As Global.System.Data.DataColumn
                Get
                    ' OneDayMngRebate, OneDayCustodianFee and OneDayBrokerageFee each stand apart
                    ' from their Ovr and GST partners.
                    Return Me.columnOneDayMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' Distribution is declared between OneDay properties, but the order of these
            ''' declarations does not set a column's Ordinal. Ordinal follows the order in which
            ''' columns were added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistribution
                End Get
            End Property
            
            ''' <summary>
            ''' OneDayCustodianFee is one of the five custodian fee columns named earlier. Reading
            ''' it gives no information about CustodianFeeAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OneDayCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOneDayCustodianFee
                End Get
            End Property
            
            ''' <summary>
            ''' BrokerageFee values sit in four columns here: OvrBrokerageFee, OneDayBrokerageFee,
            ''' GSTBrokerageFee and GSTFlagBrokerageFee. Each has its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OneDayBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOneDayBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' OthCharges1 has six columns: OthCharges1, OthCharges1BF, OthCharges1Rate,
            ''' OvrOthCharges1, GSTOthCharges1 and GSTFlagOthCharges1. OthCharges2 follows the same
            ''' six-way layout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' OthCharges2 mirrors OthCharges1 column for column. Code written for one of the pair
            ''' does not cover the other unless it uses both sets of references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' Besides the names listed at GSTLicensesFeesColumn, OvrLicenseFee also uses the
            ''' singular spelling, so a search for LicensesFees misses it as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicensesFeesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicensesFees
                End Get
            End Property
            
            ''' <summary>
            ''' PerfFee is the plain member of the PerfFee group. Its value is not adjusted here by
            ''' PerfFeeRate, PerfFeeBF or OvrPerfFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFee
                End Get
            End Property
            
            ''' <summary>
            ''' GSTRevCharge has three columns here: GSTRevCharge, GSTRevChargeBF and
            ''' OvrGSTRevCharge. Unlike most fees in this table, no GSTFlag or Rate column for it
            ''' appears among these properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Unique on the returned column adds a unique constraint to this
                    ' table. Rows that repeat a value in the column then throw
                    ' ConstraintException.
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' The GST amount columns cover MngFee, TrusteeFee, AuditorFee, CustodianFee,
            ''' BrokerageFee, OthCharges1, OthCharges2, LicensesFees and PerfFee. The GSTFlag
            ''' columns cover the same set but spell one of them LicenseFee. A text search on one
            ''' spelling misses the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' The GST amount for MngFee is held apart from OvrMngFee and GSTFlagMngFee.
                    ' Reading this column does not consult the flag.
                    Return Me.columnGSTMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTTrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' GSTTrusteeFee is read on its own. Whether GSTFlagTrusteeFee is set has no
                    ' effect on what this column returns.
                    Return Me.columnGSTTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' The AuditorFee family here is OvrAuditorFee, GSTAuditorFee and
                    ' GSTFlagAuditorFee. No OneDay or Rate column for AuditorFee appears among
                    ' these properties.
                    Return Me.columnGSTAuditorFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' GSTCustodianFee is one of the five custodian fee columns. It is a separate
                    ' field from CustodianFeeAmt, declared further down.
                    Return Me.columnGSTCustodianFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' GSTBrokerageFee is read without reference to OneDayBrokerageFee or
                    ' OvrBrokerageFee.
                    Return Me.columnGSTBrokerageFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    ' GSTOthCharges1 and GSTOthCharges2 are parallel columns. Each needs its own
                    ' reference.
                    Return Me.columnGSTOthCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' The spelling here is LicensesFees, but the flag column is GSTFlagLicenseFee and the
            ''' rate column is LicenseFeeRate. All three names need searching when this charge is
            ''' traced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTLicensesFeesColumn() As Global.System.Data.DataColumn
                Get
                    ' A caller walking the GST amount columns must use this plural spelling here
                    ' but the singular one for the matching flag.
                    Return Me.columnGSTLicensesFees
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTPerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' GSTPerfFee is independent of GSTFlagPerfFee and of PerfFeeRate.
                    Return Me.columnGSTPerfFee
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeAmt is the only column among these properties with an Amt suffix. The
            ''' other fee amounts are named without it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnMapping on the returned column controls how WriteXml writes it. Hidden
                    ' leaves the column out of the XML output.
                    Return Me.columnCustodianFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' The rate columns sit alongside the amount columns but hold separate values. Nothing
            ''' in this table keeps a rate and its amount consistent when either is changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1RateColumn() As Global.System.Data.DataColumn
                Get
                    ' OthCharges1Rate is read apart from OthCharges1 and OthCharges1BF.
                    Return Me.columnOthCharges1Rate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2RateColumn() As Global.System.Data.DataColumn
                Get
                    ' OthCharges2Rate pairs with OthCharges2 by name only. The table keeps no link
                    ' between them.
                    Return Me.columnOthCharges2Rate
                End Get
            End Property
            
            ''' <summary>
            ''' LicenseFeeRate uses the singular spelling even though its amount columns are spelled
            ''' LicensesFees.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicenseFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' PerfFeeRate is the only rate column in the PerfFee group. GrossPerfFeePrice is not
            ''' derived from it by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' GSTFeeRate is a single rate column, while the GST amounts are split per fee. Nothing
            ''' here ties the rate to any of the GST amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' UnitCancellationSettLag is the partner named at UnitCreationSettLagColumn. The two
            ''' getters read different fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCancellationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter applies no range check, so callers receive any value the column
                    ' accepts.
                    Return Me.columnUnitCancellationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' OvrDistribution is separate from both Distribution and DistriStatus.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrDistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrDistribution
                End Get
            End Property
            
            ''' <summary>
            ''' OvrAuditorFee and GSTAuditorFee are read apart. Swapping their references compiles
            ''' but reads the wrong column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAuditorFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrOthCharges1 and OvrOthCharges2 are parallel columns with separate fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' OvrLicenseFee uses the singular spelling, matching GSTFlagLicenseFee but not
            ''' LicensesFees.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrLicenseFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrLicenseFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrGSTRevCharge is the only Ovr column whose base name begins with GST.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrGSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' OvrBrokerageFee is one of the four brokerage fee columns named at
            ''' OneDayBrokerageFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrPerfFee is one of the seven PerfFee columns. It does not replace PerfFee in rows
            ''' where it is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrPerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrPerfFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrBuyPrice has no plain BuyPrice partner among these properties, unlike most Ovr
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrBuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' row(column, DataRowVersion.Proposed) with this reference reads a pending
                    ' value while the row is inside BeginEdit. Outside an edit, no Proposed
                    ' version exists.
                    Return Me.columnOvrBuyPrice
                End Get
            End Property
            
            ''' <summary>
            ''' The GSTFlag columns are read independently of the GST amount columns. A flag and the
            ''' matching amount can each hold any value their column allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' GSTFlagMngFee starts the run of GSTFlag columns, one per fee, each in its
                    ' own field.
                    Return Me.columnGSTFlagMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagTrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagTrusteeFee
                End Get
            End Property
            
            ''' <summary>
            ''' The GSTFlag columns are declared in a different order from the GST amount columns.
            ''' CustodianFee comes before AuditorFee here but after it among the amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagCustodianFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAuditorFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' GSTFlagLicenseFee is the singular spelling named at GSTLicensesFeesColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagLicenseFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagLicenseFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' GSTFlagPerfFee closes the GSTFlag run. No GSTFlag column for GSTRevCharge appears
            ''' among these properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagPerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagPerfFee
                End Get
            End Property
            
            ''' <summary>
            ''' ExtFlag is read apart from CloseFlag, ForeignFlag and CalcFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' CalcFlag and LastCalculation are separate columns, so setting one does not update
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalcFlag
                End Get
            End Property
            
            ''' <summary>
            ''' RefFundCode is independent of FundPrefixMap.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' The property name keeps the lowercase q as it stands. Callers bind to the exact
            ''' property name, so renaming it breaks every caller. Lookups by name use the column's
            ''' ColumnName, which this property name does not set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The field keeps the same lowercase q as the property, so both names need
                    ' matching in a search.
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' UnitRatio and ExchgRate are read as two separate columns. Any product or conversion
            ''' of them is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitRatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' UPMethod is the fourth Method column, alongside TaxCalcMethod, RebateMethod and
            ''' UnitCreationMethod.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPMethod
                End Get
            End Property
            
            ''' <summary>
            ''' LastCalculation holds its own stored value. This getter neither sets it nor compares
            ''' it with CalcFlag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastCalculationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastCalculation
                End Get
            End Property
            
            ''' <summary>
            ''' If Remarks stores strings and MaxLength is set on the returned column, a longer
            ''' value written to it throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' PublishPriceRoundOption is the partner of PubPriceRnding noted earlier. The two
            ''' fields are read independently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PublishPriceRoundOptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPublishPriceRoundOption
                End Get
            End Property
            
            ''' <summary>
            ''' BCC keeps its name as it stands. Caption on the returned column, not this property
            ''' name, is what bound display headers show.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this member out of designer property grids. Count is the size
            ''' of the Rows collection. That collection still holds rows marked Deleted until
            ''' AcceptChanges or RejectChanges runs, so Count can exceed the number of rows a
            ''' DataView or Select returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' An empty table gives 0, and then Item has no valid index.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Valid indexes run from 0 to Count - 1. Any other index throws
            ''' IndexOutOfRangeException from the row collection. Because the property is Default,
            ''' table(i) and table.Item(i) are the same call. Positions follow the order of the Rows
            ''' collection, not any column. Removing a row shifts every later index down by one. For
            ''' example, removing index 1 of 3 rows moves the old index 2 to index 1. A row marked
            ''' Deleted still holds its index. Reading its current values throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RptUPricingTrnSelectByDateRow
                Get
                    ' The cast succeeds only when the row object is a
                    ' sp_RptUPricingTrnSelectByDateRow. Any other DataRow found at this position
                    ' makes it throw InvalidCastException.
                    Return CType(Me.Rows(index),sp_RptUPricingTrnSelectByDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declaring an event raises nothing by itself. Subscribers are called only where
            ''' RaiseEvent names this event. Handlers run on whichever thread changes the row, and
            ''' DataTable does not synchronize writes. A handler that itself changes this table
            ''' re-enters the row change in progress.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptUPricingTrnSelectByDateRowChanging As sp_RptUPricingTrnSelectByDateRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached with AddHandler stays referenced by this table until
            ''' RemoveHandler detaches it. That keeps the subscriber reachable for as long as the
            ''' table is.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptUPricingTrnSelectByDateRowChanged As sp_RptUPricingTrnSelectByDateRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
