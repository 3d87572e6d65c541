Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        
        ''' <summary>
        ''' Each delegate below fixes the handler signature for one typed table's row-change events.
        ''' The sender comes in as Object, and the second argument is the matching strongly typed
        ''' argument class, so a handler can read the typed row without casting from DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaAAAUPricingFeeFormulaCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaAAAUPricingFeeFormulaCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers with this signature get an aaDORDAVIOFundIncomeDistEventRowChangeEvent. Its Row
        ''' property already returns aaDORDAVIOFundIncomeDistEventRow, so column values are read
        ''' through typed properties rather than string or index lookups.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundIncomeDistEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundIncomeDistEventRowChangeEvent)
        
        ''' <summary>
        ''' The sender parameter is plain Object, so a handler that needs the object raising the
        ''' event must cast it first. Using TryCast and testing for Nothing avoids an
        ''' InvalidCastException if the handler is ever attached elsewhere.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnRowChangeEvent)
        
        ''' <summary>
        ''' This delegate has the same shape as its neighbours, but its argument type differs. A
        ''' handler written for another table's arguments will not bind to it under Option Strict
        ''' rules unless it takes a base type such as EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnFinalRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnFinalRowChangeEvent)
        
        ''' <summary>
        ''' Visual Basic's relaxed delegate conversion lets AddressOf bind a method declared as
        ''' (Object, EventArgs) here too. Such a handler then loses typed access to Row and Action
        ''' unless it casts e back.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnLimitRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnLimitRowChangeEvent)
        
        ''' <summary>
        ''' Delegates are multicast. When several handlers are attached, they run in the order they
        ''' were added. An exception thrown by one stops the remaining handlers in the invocation
        ''' list from running.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingJournalCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingJournalCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' When invoked, a delegate runs its handlers synchronously on the caller's thread. Slow
        ''' work inside a row-change handler therefore delays whatever code changed the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingMultiClassCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingMultiClassCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Detaching with RemoveHandler needs the same target method and instance that were
        ''' attached. Otherwise the handler stays subscribed, and the delegate keeps a reference to
        ''' the subscriber object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingSwitchTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingSwitchTrnRowChangeEvent)
        
        ''' <summary>
        ''' The delegate is nested in DsProGenUp, so code outside the class refers to it as
        ''' DsProGenUp.BoAAAUPricingTrnRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnRowChangeEvent)
        
        ''' <summary>
        ''' The argument type is the only thing that distinguishes this delegate from its
        ''' neighbours. Renaming the argument class means changing this declaration and every
        ''' handler that names it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnExtRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnExtRowChangeEvent)
        
        ''' <summary>
        ''' Handlers for this delegate receive a BoAAAUPricingTrnMCRExtRowChangeEvent. That class
        ''' stores only the row reference and the action; it carries no old or new column values
        ''' separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnMCRExtRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnMCRExtRowChangeEvent)
        
        ''' <summary>
        ''' The pattern holds here as well: one delegate per row type, with the second parameter
        ''' always the row-change argument class named after that type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetLstQtrDateRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetLstQtrDateRowChangeEvent)
        
        ''' <summary>
        ''' A handler that only needs to react to certain kinds of change should test e.Action
        ''' before touching the row. This skips work for actions it does not care about.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GetMCRMstFundNAVRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMCRMstFundNAVRowChangeEvent)
        
        ''' <summary>
        ''' The signature returns nothing. A handler can only influence the outcome by changing the
        ''' row it is handed or by throwing an exception.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GetTaxAllowedExpListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTaxAllowedExpListRowChangeEvent)
        
        ''' <summary>
        ''' Handlers for this delegate see the row through e.Row. Because the argument stores a
        ''' reference, any value a handler writes to that row lands in the same row object the event
        ''' describes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexInterfundRebateRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexInterfundRebateRowChangeEvent)
        
        ''' <summary>
        ''' As with the other delegates, both parameters are passed ByVal. A handler cannot replace
        ''' the sender or the argument object seen by later handlers, although it can still change
        ''' the row the argument points to.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexUnitPricingSPTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexUnitPricingSPTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handlers attached through this delegate must match the argument type exactly, or rely on
        ''' relaxed conversion to a base type. Overloads that differ only in the row type are not
        ''' interchangeable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexUnitPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexUnitPricingTrnRowChangeEvent)
        
        ''' <summary>
        ''' The signature is identical to the other delegates apart from the typed argument. Handler
        ''' code can be shared across tables only by writing it against DataRow and EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexUnitTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexUnitTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive pBoAAAUPricingTrnGetFundPricesRowChangeEvent. A method declared with
        ''' that parameter type is required for a direct, non-relaxed AddressOf binding.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnGetFundPricesRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnGetFundPricesRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnGetMCRNAVRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnGetMCRNAVRowChangeEvent)
        
        ''' <summary>
        ''' Because handlers run in attachment order, a handler that depends on another handler's
        ''' changes to the row must be attached after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnGetMCRSumRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnGetMCRSumRowChangeEvent)
        
        ''' <summary>
        ''' Handlers here receive a pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent. That class is
        ''' defined below with the same row-and-action layout as the others.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnMCRExtRoundAdjRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent. Its Action
        ''' property tells a handler which kind of change is being reported, so one handler can
        ''' serve several actions.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent)
        
        ''' <summary>
        ''' The argument class for this delegate, defined below, exposes the typed
        ''' pBoAAAUPricingTrnSelectFundUPListByDateRow through Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent, whose Row and Action
        ''' are fixed when the argument object is built.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAUPricingTrnSelectOpenStateCountRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAUPricingTrnSelectOpenStateCountRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetMultiClassFWDMstHstRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetMultiClassFWDMstHstRowChangeEvent)
        
        ''' <summary>
        ''' Long delegate names follow the row type name exactly. Searching for the row type name
        ''' finds the delegate, the argument class and the handlers together.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEventHandler(ByVal sender As Object, ByVal e As pvLorvoVexPositionMstHstSelectIncompleteValListRowChangeEvent)
        
        ''' <summary>
        ''' The handler signature pairs sender with sp_BoGenerateGAVRowChangeEvent. That class is
        ''' declared below and holds the affected sp_BoGenerateGAVRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoGenerateGAVRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoGenerateGAVRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoGenerateTwrrRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoGenerateTwrrRowChangeEvent)
        
        ''' <summary>
        ''' As elsewhere, an exception escaping a handler propagates to the code that raised the
        ''' event, which may abandon the row change it was reporting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoGenerateValGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoGenerateValGainsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoNAVCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoNAVCheckRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_BoValuationCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_BoValuationCheckRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CorpEvtCheck2SecurityExerciseRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CorpEvtCheck2SecurityExerciseRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateCshFXGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateCshFXGainsRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive sp_GenerateUPFeeRowChangeEvent, defined below, which exposes
        ''' sp_GenerateUPFeeRow and the DataRowAction for the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateUPFeeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateUPFeeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RptUPricingTrnSelectByDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptUPricingTrnSelectByDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UnitPriceCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UnitPriceCheckRowChangeEvent)
        
        ''' <summary>
        ''' The delegate only describes a call shape. Nothing runs until a handler is attached and
        ''' the event using this type is raised.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UPCalcTaxRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UPCalcTaxRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_UPProfitMovementCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_UPProfitMovementCheckRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive spCalcUPPerfFeeRowChangeEvent. Its constructor and Row and Action
        ''' properties are declared at the end of this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCalcUPPerfFeeRowChangeEventHandler(ByVal sender As Object, ByVal e As spCalcUPPerfFeeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spChangeSettlementDateRowChangeEventHandler(ByVal sender As Object, ByVal e As spChangeSettlementDateRowChangeEvent)
        
        ''' <summary>
        ''' The same rules apply as for every delegate above: typed second argument, untyped sender,
        ''' synchronous ordered invocation, and no return value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetBaseFundInputRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetBaseFundInputRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spInsUPUTPriceIntoPriceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As spInsUPUTPriceIntoPriceCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRollGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As spRollGainsRowChangeEvent)
        
        ''' <summary>
        ''' Multiple subscribers may share one delegate instance through AddHandler. Each call to
        ''' AddHandler appends to the list, even if the same method is added twice, so that method
        ''' then runs twice.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRollNAVRowChangeEventHandler(ByVal sender As Object, ByVal e As spRollNAVRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spRptPriceStandeeRowChangeEventHandler(ByVal sender As Object, ByVal e As spRptPriceStandeeRowChangeEvent)
        
        ''' <summary>
        ''' A handler attached here that throws during one row's change leaves later handlers for
        ''' that change unrun. Any state they maintain can then drift from the rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSpecialRebateFeeCalculatorRowChangeEventHandler(ByVal sender As Object, ByVal e As spSpecialRebateFeeCalculatorRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUPCloseFundAddProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUPCloseFundAddProcessRowChangeEvent)
        
        ''' <summary>
        ''' This is the last delegate in the run. Its argument class follows the same Row and Action
        ''' pattern as the argument classes declared below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUPErrHandlingRowChangeEventHandler(ByVal sender As Object, ByVal e As spUPErrHandlingRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFundIncomeDistEventRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the row the event reports. Only the constructor assigns it, so it stays the
            ''' same for the life of the argument object even though the field is not marked
            ''' ReadOnly.
            ''' </summary>
            Private eventRow As aaDORDAVIOFundIncomeDistEventRow
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration, for example Add = 16 and Change = 2. The
            ''' stored value is whatever the raiser passed in, with no range or combination check.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Pairs a row with the action being reported. Neither argument is validated, so a
            ''' Nothing row is stored as is and handlers reading Row would then get Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFundIncomeDistEventRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the parameterless EventArgs constructor before the fields are set.
                ' EventArgs carries no state of its own, so this order has no further effect.
                MyBase.New
                ' Stores the reference, not a copy. Column changes made to this row after
                ' construction are visible through Row.
                Me.eventRow = row
                ' Records the action so a handler can tell, for instance, an added row (Add) from
                ' a deleted one (Delete) without inspecting RowState.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row typed as aaDORDAVIOFundIncomeDistEventRow, so handlers use the typed
            ''' column properties directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFundIncomeDistEventRow
                Get
                    ' Hands back the same object the constructor received. Writes through it
                    ' change that row, not a snapshot.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the stored action unchanged. Since DataRowAction is a flags type, test with
            ''' (e.Action And DataRowAction.Change) &lt;&gt; 0 when combined values are possible.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For example, an argument built with DataRowAction.Add returns 16 here, and
                    ' Add And Change evaluates to 0, so a Change test is false.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAUPricingInputTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference captured at construction and never reassigned in this class.
            ''' </summary>
            Private eventRow As BoAAAUPricingInputTrnRow
            
            ''' <summary>
            ''' The action value supplied by the raiser. DataRowAction.Nothing (0) is a legal value
            ''' and simply means no specific action was recorded.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the argument object for a BoAAAUPricingInputTrnRow change. The row may be
            ''' Nothing and the action any DataRowAction value; both are kept exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAUPricingInputTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' Calls the EventArgs base constructor first, as every argument class in this file
                ' does.
                MyBase.New
                ' Keeps a reference to the caller's row object. Handlers therefore see its current
                ' values at the moment they read them, not the values at construction.
                Me.eventRow = row
                ' The action is copied by value, since DataRowAction is an enumeration, so it
                ' cannot change after construction.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAUPricingInputTrnRow
                Get
                    ' Returns the stored reference. Repeated reads return the same object every
                    ' time.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action recorded by the constructor. There is no setter, so
                    ' handlers cannot alter what later handlers see.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAUPricingInputTrnLimitRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the BoAAAUPricingInputTrnLimitRow being reported, written only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As BoAAAUPricingInputTrnLimitRow
            
            ''' <summary>
            ''' Kind of change for this event. The raiser chooses it, and nothing here restricts it
            ''' to a single flag.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments without checks. Building one with a row from any table of the
            ''' right typed row class is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAUPricingInputTrnLimitRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the row by reference. If that row is later deleted, reading its current
                ' column values through Row raises a DeletedRowInaccessibleException.
                Me.eventRow = row
                ' Stored unchanged so Action reports exactly what was passed.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAUPricingInputTrnLimitRow
                Get
                    ' Typed getter returning the captured BoAAAUPricingInputTrnLimitRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the captured action value. Comparing with = works only when a single
                    ' flag was passed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAUPricingTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The BoAAAUPricingTrnRow this event concerns. It is assigned once, in the
            ''' constructor.
            ''' </summary>
            Private eventRow As BoAAAUPricingTrnRow
            
            ''' <summary>
            ''' Action field paired with the row. Together the two fields are the whole state of the
            ''' argument object.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Creates the event argument for a BoAAAUPricingTrnRow change. It accepts Nothing for
            ''' the row and any DataRowAction for the action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAUPricingTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the passed row reference, so the event and the table refer to one shared
                ' row object.
                Me.eventRow = row
                ' Records which action the raiser reported for that row.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAUPricingTrnRow
                Get
                    ' Returns the row reference unchanged. A handler can call typed setters on it,
                    ' and those changes hit the actual row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only access to the recorded action, so every handler in the invocation
                    ' list sees the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAUPricingTrnMCRExtRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row for the BoAAAUPricingTrnMCRExtRow change, set only in the constructor.
            ''' </summary>
            Private eventRow As BoAAAUPricingTrnMCRExtRow
            
            ''' <summary>
            ''' Stored DataRowAction. A combined value such as Change Or Commit (2 + 8 = 10) is kept
            ''' as 10.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Two-field constructor with no validation, matching the other argument classes here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAUPricingTrnMCRExtRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Reference assignment: the argument holds no copy of the row's column values.
                Me.eventRow = row
                ' Action assignment. After this line the object's state never changes within this
                ' class.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAUPricingTrnMCRExtRow
                Get
                    ' Returns the typed BoAAAUPricingTrnMCRExtRow so handlers avoid casting from
                    ' DataRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. With the value 10 from the example above, both
                    ' the Change and the Commit flag tests succeed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Captured pBoAAAUPricingTrnGetUmbrellaNAVRow, assigned only by the constructor.
            ''' </summary>
            Private eventRow As pBoAAAUPricingTrnGetUmbrellaNAVRow
            
            ''' <summary>
            ''' Action reported for that row, stored exactly as received.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the argument object. A Nothing row is accepted, and handlers must guard
            ''' against it if raisers can pass one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAUPricingTrnGetUmbrellaNAVRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Holds the row by reference, so Row returns the live row rather than a frozen
                ' copy.
                Me.eventRow = row
                ' Keeps the action value for later reads through Action.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAUPricingTrnGetUmbrellaNAVRow
                Get
                    ' Returns the stored row. Two reads in one handler return the same instance.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. No setter exists, so the value seen by every
                    ' handler is the constructor's argument.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAUPricingTrnSelectByCompanyByStateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row being reported for pBoAAAUPricingTrnSelectByCompanyByStateRow, fixed at
            ''' construction.
            ''' </summary>
            Private eventRow As pBoAAAUPricingTrnSelectByCompanyByStateRow
            
            ''' <summary>
            ''' Reported action, unchecked and unchanged after the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor storing the row and action as given, with no defaults substituted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAUPricingTrnSelectByCompanyByStateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Shares the row object with its owner. Edits made through Row by one handler are
                ' visible to the next handler.
                Me.eventRow = row
                ' Stores the action so handlers can branch on it.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAUPricingTrnSelectByCompanyByStateRow
                Get
                    ' Typed row accessor returning the constructor's reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the constructor's action, for example DataRowAction.Delete (1) when
                    ' a deletion is reported.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAUPricingTrnSelectFundUPListByDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reference to the pBoAAAUPricingTrnSelectFundUPListByDateRow this event is about.
            ''' </summary>
            Private eventRow As pBoAAAUPricingTrnSelectFundUPListByDateRow
            
            ''' <summary>
            ''' Action recorded for the change. Any DataRowAction value, including combined flags,
            ''' is stored as is.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair without validation, as in the classes above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAUPricingTrnSelectFundUPListByDateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Keeps the row reference rather than cloning column data.
                Me.eventRow = row
                ' Keeps the action value.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAUPricingTrnSelectFundUPListByDateRow
                Get
                    ' Returns the typed row so handlers can read columns without string keys.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the recorded action. With Rollback (4), a handler can tell the row's
                    ' pending changes were reverted.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAUPricingTrnSelectMultiClassUPRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Captured pBoAAAUPricingTrnSelectMultiClassUPRow, written once by the constructor.
            ''' </summary>
            Private eventRow As pBoAAAUPricingTrnSelectMultiClassUPRow
            
            ''' <summary>
            ''' Kind of change reported for that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Constructor for the multi-class argument object. Both values are stored as passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAUPricingTrnSelectMultiClassUPRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stores the row reference. The row's values at the time a handler reads them are
                ' what it sees.
                Me.eventRow = row
                ' Stores the action for Action to return.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAUPricingTrnSelectMultiClassUPRow
                Get
                    ' Returns the row exactly as stored, possibly Nothing if the raiser passed
                    ' Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the recorded action value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BoGenerateGAVRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_BoGenerateGAVRow the event describes, assigned only here in the constructor.
            ''' </summary>
            Private eventRow As sp_BoGenerateGAVRow
            
            ''' <summary>
            ''' Action paired with that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the argument object from the row and action with no checks on either.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BoGenerateGAVRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Holds the row by reference so handlers can read or modify the actual row.
                Me.eventRow = row
                ' Stores the action so Action can return it.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_BoGenerateGAVRow
                Get
                    ' Typed accessor for the captured sp_BoGenerateGAVRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action supplied at construction. Handlers treating Add
                    ' differently from Change should test this first.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenerateUPFeeRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference for the sp_GenerateUPFeeRow event, set by the constructor only.
            ''' </summary>
            Private eventRow As sp_GenerateUPFeeRow
            
            ''' <summary>
            ''' Stored action. Commit (8) would indicate the row's changes were accepted.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action as supplied, with Nothing and combined flags allowed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenerateUPFeeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Reference to the live row, not a copy of its values.
                Me.eventRow = row
                ' Action kept for later reads.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenerateUPFeeRow
                Get
                    ' Returns the typed sp_GenerateUPFeeRow reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action value unchanged.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        Partial Public Class spCalcUPPerfFeeRowChangeEvent
            
            ''' <summary>
            ''' Same contract as the classes above: the row and action passed in become what Row and
            ''' Action return, with no validation of either.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spCalcUPPerfFeeRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the base class's parameterless constructor before the fields below are
                ' assigned.
                MyBase.New
                ' Stores the spCalcUPPerfFeeRow reference that Row later returns, so handlers
                ' share the live row object.
                Me.eventRow = row
                ' Stores the action that Action later returns, for example Add (16) for a newly
                ' added row.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spCalcUPPerfFeeRow
                Get
                    ' Returns the row field assigned by the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action field assigned by the constructor. Test it with And when
                    ' combined flags may be passed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
