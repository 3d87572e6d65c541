' Declares, inside the DsProGenFo DataSet class, a set of row-change delegates and the EventArgs
' classes that carry a changed row together with the DataRowAction applied to it. It also declares
' the request and response message classes for one service operation, which sends a fund group
' code and a history date and gets back a DsProGenFo.LorvoVexPositionMstHst_OverviewDataTable.
' Each argument class follows one path: its constructor stores the row and action, and its two
' read-only properties hand them back to handlers. No argument class checks its inputs. Option
' Strict Off lets the whole file use implicit narrowing conversions and late binding, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Handlers get sender typed only as Object, so any member access on it needs a cast or
        ''' late binding. The e argument is already typed as ApiOutboundQueueRowChangeEvent, so
        ''' e.Row needs no cast from DataRow. Its constructor, shown below, does not check the row,
        ''' so e.Row may be Nothing if the caller passed Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ApiOutboundQueueRowChangeEventHandler(ByVal sender As Object, ByVal e As ApiOutboundQueueRowChangeEvent)
        
        ''' <summary>
        ''' Same shape as ApiOutboundQueueRowChangeEventHandler; its argument holds a
        ''' LorvoVexPositionMstHst_OverviewRow, the row type of the table returned by
        ''' GetLorvoVexPositionMstHstByFundGrpDateResponse.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionMstHst_OverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHst_OverviewRowChangeEvent)
        
        ''' <summary>
        ''' Because this delegate is nested in DsProGenFo, code outside the class must write it as
        ''' DsProGenFo.CTMMatchedTradeRptRowChangeEventHandler. Its argument type fixes which event
        ''' it can be attached to.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CTMMatchedTradeRptRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMMatchedTradeRptRowChangeEvent)
        
        ''' <summary>
        ''' This delegate and FoDORDAVIOInstructionTrnRowChangeEventHandler below are distinct types
        ''' with distinct argument classes, even though their names differ only by Hst. A variable
        ''' of one cannot be assigned a delegate instance of the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Like every .NET delegate, this is multicast. Handlers added with AddHandler or
        ''' Delegate.Combine run in the order they were added, and a handler removed with
        ''' RemoveHandler must match the original target and method.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes a FoDORDAVIOTransactionTrnHstRowChangeEvent. VB relaxed delegate
        ''' conversion still lets AddressOf bind a method whose second parameter is declared as
        ''' System.EventArgs, so one general method can serve this delegate and its neighbours.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' This delegate is paired with the Hst variant above but is a separate type. A handler
        ''' written with the exact signature of one does not match the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnRowChangeEvent)
        
        ''' <summary>
        ''' This is the first of three Calsavo upload delegates (Field, Map and SourceID). Each has
        ''' its own argument class, so a handler meant for all three must take its e parameter as a
        ''' shared base type through relaxed delegate conversion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadFieldCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The Map variant of the Calsavo upload delegates. Its signature differs from the Field
        ''' and SourceID delegates only in the type of e.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadMapCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The SourceID variant of the Calsavo upload delegates. sender arrives as Object here too,
        ''' so any use of it has to be cast first.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This delegate and FoCTMMapStockPdfRowChangeEventHandler have the same shape but distinct
        ''' argument types, so the compiler keeps their handlers apart unless the handler widens e.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapFundPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapFundPdfRowChangeEvent)
        
        ''' <summary>
        ''' This delegate carries a FoCTMMapStockPdfRowChangeEvent. A Sub delegate returns nothing,
        ''' so in a multicast chain every attached handler runs and no result needs to be combined.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapStockPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapStockPdfRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes a FoCTMPositionTrnRowChangeEvent. Outside DsProGenFo it must be
        ''' qualified with the enclosing class name.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' This delegate has the same Object sender and typed e pattern as the others. Only the
        ''' type of its argument class tells it apart from them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoIntBloombergAIMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoIntBloombergAIMTrnRowChangeEvent)
        
        ''' <summary>
        ''' Same shape as the other handlers. Its argument class,
        ''' FENNODEX_AIMS_CorpActionRowChangeEvent, is the only one here declared Partial and
        ''' without the GeneratedCode attribute, so more members may be declared for it elsewhere in
        ''' the project.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_CorpActionRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CorpActionRowChangeEvent)
        
        ''' <summary>
        ''' This is the first of three ModelPortfolio delegates (FundDetails, FundList and
        ''' Overview). Each expects its own argument class, so a handler cannot move between them
        ''' unless e is widened.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundDetailsRowChangeEvent)
        
        ''' <summary>
        ''' The FundList variant of the ModelPortfolio delegates. Handlers can read e.Action and
        ''' test its flags to tell an add from a delete.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundListRowChangeEvent)
        
        ''' <summary>
        ''' The Overview variant of the ModelPortfolio delegates. Its argument type is
        ''' ModelPortfolioOverviewRowChangeEvent, which is separate from the
        ''' LorvoVexPositionMstHst_OverviewRowChangeEvent described above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioOverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioOverviewRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes a pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent, and
        ''' its name is used exactly as it stands wherever the delegate type is written.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes a sp_MIDENOCustodianUploadProcessRowChangeEvent. Like the others, it
        ''' is declared Public inside a Public class, so it is visible to any code that can reach
        ''' DsProGenFo.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_MIDENOCustodianUploadProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_MIDENOCustodianUploadProcessRowChangeEvent)
        
        ''' <summary>
        ''' Its argument class, shown below, stores the row without checking it, so handlers should
        ''' allow for e.Row being Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImportRowChangeEvent)
        
        ''' <summary>
        ''' This is the _Sec counterpart of the delegate above. Its own argument class also stores
        ''' the row and action unchecked.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImport_SecRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive a SELDALIX_GetForceSellTransactionRowChangeEvent. Its Action value is a
        ''' DataRowAction flags value, so it should be tested with And rather than only with =.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GetForceSellTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetForceSellTransactionRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_MstClient2RowChangeEvent, not
        ''' SELDALIX_MstClientRowChangeEvent. Attaching a method typed for the other class fails at
        ''' compile time unless e is widened.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClient2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient2RowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_MstClientRowChangeEvent. e.Row returns whatever row its
        ''' constructor was given, with no check.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClientRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClientRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_MstClient_GetSIRowChangeEvent. The argument it carries
        ''' cannot be changed after construction because both of its properties are read-only.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClient_GetSIRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient_GetSIRowChangeEvent)
        
        ''' <summary>
        ''' Handlers of this delegate receive SELDALIX_MstClntFBankRowChangeEvent. sender is Object,
        ''' so it must be cast before use.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntFBankRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntFBankRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_MstClntPrd2RowChangeEvent. It has the same shape as the
        ''' other SELDALIX delegates, but its argument type is its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntPrd2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntPrd2RowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive SELDALIX_MstJointAcctRowChangeEvent, whose Row and Action are fixed
        ''' once the argument is built.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstJointAcctRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstJointAcctRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent. The long name
        ''' must be matched exactly in handler signatures unless relaxed conversion widens e.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes SELDALIX_TrnTrustRowChangeEvent, the last of the SELDALIX argument
        ''' types declared here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_TrnTrustRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_TrnTrustRowChangeEvent)
        
        Partial Public Class FENNODEX_AIMS_CorpActionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Copies both arguments into eventRow and eventAction, which the Row and Action
            ''' properties read back. Nothing is validated, so a Nothing row or a combined flags
            ''' value such as Change Or Commit is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FENNODEX_AIMS_CorpActionRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the parameterless System.EventArgs constructor before the two values are
                ' stored.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Has no setter, so a handler cannot replace the row that the event names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FENNODEX_AIMS_CorpActionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enum. A handler testing for a delete should use (e.Action
            ''' And DataRowAction.Delete) &lt;&gt; 0 so that combined values are still caught.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_MstJointAcctRow changes. It has the same fields and rules as
        ''' FENNODEX_AIMS_CorpActionRowChangeEvent: both values are fixed at construction and
        ''' neither is checked.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstJointAcctRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by the constructor. No member of this class changes it afterwards.
            ''' </summary>
            Private eventRow As SELDALIX_MstJointAcctRow
            
            ''' <summary>
            ''' Holds the action exactly as passed, including DataRowAction.Nothing, whose value is
            ''' zero.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action in that order, after the base constructor. Both are kept
            ''' even if the row is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstJointAcctRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstJointAcctRow
                Get
                    ' Returns the stored row unchanged. Nothing comes back if Nothing was passed
                    ' to the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored flags value. For a row that was both changed and
                    ' committed, tests against Change and against Commit would both succeed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_MstClient2Row changes, with the same two read-only values and
        ''' the same lack of checks as the other argument classes here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClient2RowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_MstClient2Row
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action without checks, so the class puts no limits on either
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClient2Row, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClient2Row
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_MstClntFBankRow changes. The row and action are fixed at
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClntFBankRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_MstClntFBankRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair for the read-only properties below. Nothing else writes these
            ''' fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClntFBankRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClntFBankRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_TrnTrustRow changes, with the same shape and rules as the
        ''' classes above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_TrnTrustRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_TrnTrustRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and action and keeps them for the lifetime of this argument object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_TrnTrustRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_TrnTrustRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_MstClientRow changes. It is a separate type from
        ''' SELDALIX_MstClient2RowChangeEvent, so a handler written for one cannot be attached to the
        ''' other's event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClientRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_MstClientRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both values as given. Whether a Nothing row is allowed is left to the caller
            ''' of this constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClientRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClientRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for TmpFENNODEX_AIMS_TradeImport_SecRow changes. It is a separate type
        ''' from TmpFENNODEX_AIMS_TradeImportRowChangeEvent, and its handlers are not
        ''' interchangeable with that class's handlers.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As TmpFENNODEX_AIMS_TradeImport_SecRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Keeps the row and action unchecked, the same as the constructor of the class without
            ''' _Sec.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImport_SecRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImport_SecRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_SyncAmlataggingToFundGrpAssignRow changes. The row and action
        ''' are fixed at construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both values. They become visible through Row and Action once construction
            ''' finishes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for TmpFENNODEX_AIMS_TradeImportRow changes, with the same two read-only
        ''' values as the other argument classes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImportRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As TmpFENNODEX_AIMS_TradeImportRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Calls the base EventArgs constructor, then stores the row and action without checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImportRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImportRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_MstClient_GetSIRow changes. Neither value is checked when it is
        ''' stored.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClient_GetSIRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_MstClient_GetSIRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair as passed. No member of this class ever replaces them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClient_GetSIRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClient_GetSIRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event argument for SELDALIX_GetForceSellTransactionRow changes, with the same shape and
        ''' rules as the classes above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GetForceSellTransactionRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As SELDALIX_GetForceSellTransactionRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action. Handlers can read them but cannot replace them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GetForceSellTransactionRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GetForceSellTransactionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class ApiOutboundQueueRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Filled only by the constructor below and read only by the Row property.
            ''' </summary>
            Private eventRow As ApiOutboundQueueRow
            
            ''' <summary>
            ''' Keeps the raw DataRowAction, including flag combinations, exactly as given.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action unchecked, so e.Row can be Nothing if the caller passed
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As ApiOutboundQueueRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As ApiOutboundQueueRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. To test one flag, use And against the enum member
                    ' instead of comparing for equality.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
    ''' <summary>
    ''' IsWrapped:=true puts both body members inside a single wrapper element named by WrapperName.
    ''' EditorBrowsable Advanced hides the class from default IntelliSense lists, and
    ''' DebuggerStepThrough makes the debugger step over its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionMstHstByFundGrpDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexPositionMstHstByFundGrpDateRequest
        
        ''' <summary>
        ''' Order:=0 places the fund group code first in the wrapped body. When the message is
        ''' written with XmlSerializer, IsNullable:=true emits a Nothing code as an element marked
        ''' xsi:nil instead of leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' Order:=1 places the date after the code. Date is a value type, so this field can never
        ''' be Nothing. If it is not set, it keeps the default Date.MinValue, and that value is what
        ''' gets sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        ''' <summary>
        ''' Leaves v_sFundGrpCode as Nothing and v_dtHistoryDate as Date.MinValue, so a caller that
        ''' uses this constructor must set both public fields before the request goes out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters have the same names as the fields, so Me. is required. Without it, each
        ''' assignment would set the parameter to itself and leave both fields at their defaults.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_dtHistoryDate = v_dtHistoryDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Its WrapperName is the request's wrapper name with Response added. The single result is read
    ''' from inside that wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionMstHstByFundGrpDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexPositionMstHstByFundGrpDateResponse
        
        ''' <summary>
        ''' IsNullable:=true lets the result arrive as a nil element, which leaves this field
        ''' Nothing. Callers should check it before reading rows from the table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexPositionMstHstByFundGrpDateResult As DsProGenFo.LorvoVexPositionMstHst_OverviewDataTable
        
        ''' <summary>
        ''' Leaves the result field as Nothing until a value is assigned to it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is needed here because the parameter name matches the field. Without it, the field
        ''' would stay Nothing.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexPositionMstHstByFundGrpDateResult As DsProGenFo.LorvoVexPositionMstHst_OverviewDataTable)
            MyBase.New
            Me.GetLorvoVexPositionMstHstByFundGrpDateResult = GetLorvoVexPositionMstHstByFundGrpDateResult
        End Sub
    End Class
End Namespace
