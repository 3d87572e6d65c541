Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProBndBo
        
        ''' <summary>
        ''' Each delegate here takes sender as Object and e as the argument class named after the
        ''' same row type. A handler therefore reads e.Row already typed as that row and e.Action as
        ''' a DataRowAction, with no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAASPPIHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAASPPIHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ECLDiminutionReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ECLDiminutionReportRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexDiminutionPriceHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDiminutionPriceHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoBondDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoBondDataRowChangeEvent)
        
        ''' <summary>
        ''' VB relaxed delegate conversion lets one method declared as (Object, EventArgs) attach to
        ''' any of these delegates. Such a shared handler must cast e back to the specific argument
        ''' class before it can reach Row or Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoRDListingDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoRDListingDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ReverseRepoREListingDataRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseRepoREListingDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SPPIPassFailReportRowChangeEventHandler(ByVal sender As Object, ByVal e As SPPIPassFailReportRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGenerateShadowPortfolioRowChangeEventHandler(ByVal sender As Object, ByVal e As pGenerateShadowPortfolioRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdInvTypeCalcRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdInvTypeCalcRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ECLUpdateMstSPPIRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ECLUpdateMstSPPIRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_EodBndValuationCheckingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_EodBndValuationCheckingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetBndMstFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetBndMstFundViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetBndMstStockViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetBndMstStockViewRowChangeEvent)
        
        ''' <summary>
        ''' Delegates match on parameter types, not names. A method written for one row's argument
        ''' class cannot be attached through a delegate whose e parameter is a different argument
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_PSECL_UpdateMstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_PSECL_UpdateMstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RAMEclGenerateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RAMEclGenerateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RPTMSTTRNDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RPTMSTTRNDetailsRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexDiminutionPriceHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Only the constructor sets this, and it is exposed only through a read-only property,
            ''' so the reference never changes after construction. The row it points to can still be
            ''' edited.
            ''' </summary>
            Private eventRow As LorvoVexDiminutionPriceHstRow
            
            ''' <summary>
            ''' Records which kind of change the row went through, as a System.Data.DataRowAction
            ''' value such as Add, Change, Delete or Commit.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action as given, with no checks. Passing Nothing for row is
            ''' accepted and Row then returns Nothing, so the code raising the event decides what
            ''' handlers see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexDiminutionPriceHstRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs itself carries no data, so the base call only initializes the object
                ' and all the state lives in the two fields assigned next.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored reference, not a copy, so any edit a handler makes through e.Row
            ''' changes the row object itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexDiminutionPriceHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Example: an argument built as New LorvoVexDiminutionPriceHstRowChangeEvent(r,
            ''' DataRowAction.Change) returns Change here and r from Row on every read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_RAMEclGenerateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Same two-field layout as the class above, but typed to sp_RAMEclGenerateRow, so a
            ''' handler gets that row's own properties through e.Row.
            ''' </summary>
            Private eventRow As sp_RAMEclGenerateRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No validation here either, and neither field has a setter, so the pair stays fixed
            ''' for the object's lifetime.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_RAMEclGenerateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_RAMEclGenerateRow
                Get
                    ' Gives back exactly the row passed in. When Action is Delete, reading that
                    ' row's current values can throw DeletedRowInaccessibleException, so a handler
                    ' then reads DataRowVersion.Original instead.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler that reacts only to some changes branches on this, for example
                    ' skipping work unless it is DataRowAction.Add. The value is whatever the
                    ' constructor received.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
