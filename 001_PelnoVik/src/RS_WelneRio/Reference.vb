' Adds typed row-change plumbing to the DsProGenFo DataSet, plus a pair of service message shapes.
' Each table named here gets a handler delegate, and several tables also get an EventArgs class
' here. An args instance is built with one row and one DataRowAction, and a handler bound through
' the matching delegate reads both back through the read-only Row and Action properties, so the
' row's type is checked when the code compiles rather than cast at run time. The args objects hold
' no other state and need no call order beyond construction. Separately,
' UpdateInstructionDTRequest and UpdateInstructionDTResponse are WCF message contracts for an
' UpdateInstructionDT operation: the request carries one FoDORDAVIOInstructionTrnDataTable as its
' only body member, and the response has no body members.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Handler shape for FENNODEX_AIMS_CorpAction row events. The second parameter is typed to
        ''' the matching args class, so a handler written for one table's rows cannot be attached to
        ''' another table's event without a compile error.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_CorpActionRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CorpActionRowChangeEvent)
        
        ''' <summary>
        ''' Handlers bound here receive a SELDALIX_MstJointAcctRowChangeEvent. Because the delegate
        ''' is a Sub, several handlers can be combined on one event; they run in the order they were
        ''' added, and no value flows back to the caller that invokes the list.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstJointAcctRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstJointAcctRowChangeEvent)
        
        ''' <summary>
        ''' The parameter is SELDALIX_MstClient2RowChangeEvent, not the SELDALIX_MstClient args, so
        ''' a method written for one of these two client tables does not bind to the other table's
        ''' delegate.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClient2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient2RowChangeEvent)
        
        ''' <summary>
        ''' sender is typed Object, so a handler that needs the invoking object must cast it;
        ''' nothing in this signature fixes what sender refers to.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntFBankRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntFBankRowChangeEvent)
        
        ''' <summary>
        ''' If a multicast list built from this delegate is invoked and one handler throws, the
        ''' handlers added after it do not run, and the exception reaches the code that invoked the
        ''' list.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_TrnTrustRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_TrnTrustRowChangeEvent)
        
        ''' <summary>
        ''' Each handler in a chain receives the same SELDALIX_MstClientRowChangeEvent instance. Its
        ''' Row and Action cannot be reassigned, but any handler can still change the column values
        ''' of the row it points to, and later handlers will see those changes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClientRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClientRowChangeEvent)
        
        ''' <summary>
        ''' This delegate takes TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent only; a handler for
        ''' the TradeImport table without the suffix needs the separate delegate declared below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImport_SecRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent)
        
        ''' <summary>
        ''' This is the twin of the _Sec delegate above. The two table names differ only by that
        ''' suffix, so check which one an AddHandler targets when wiring the import handlers.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImportRowChangeEvent)
        
        ''' <summary>
        ''' GeneratedCode here and GeneratedCodeAttribute elsewhere name the same attribute, because
        ''' Visual Basic allows the Attribute suffix to be left off.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub SELDALIX_MstClient_GetSIRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient_GetSIRowChangeEvent)

        ''' <summary>
        ''' This delegate is paired with SELDALIX_GetForceSellTransactionRowChangeEvent below, whose
        ''' constructor is the only place the Row and Action read by its handlers get set.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub SELDALIX_GetForceSellTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetForceSellTransactionRowChangeEvent)

        ''' <summary>
        ''' Handlers of this delegate get their arguments from the ApiOutboundQueueRowChangeEvent
        ''' class, the last args class in DsProGenFo.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ApiOutboundQueueRowChangeEventHandler(ByVal sender As Object, ByVal e As ApiOutboundQueueRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionMstHst_OverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHst_OverviewRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CTMMatchedTradeRptRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMMatchedTradeRptRowChangeEvent)
        
        ''' <summary>
        ''' FoDORDAVIOInstructionTrnHst and FoDORDAVIOInstructionTrn have separate delegates with
        ''' separate args types, so one handler method cannot be attached to both events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' The table type behind these rows, FoDORDAVIOInstructionTrnDataTable, is the one
        ''' UpdateInstructionDTRequest sends as DTInst.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnHstRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnRowChangeEvent)
        
        ''' <summary>
        ''' The three FoDORDAVIOUpload…Calsavo delegates each take their own args type, so wiring
        ''' all three tables needs three handler signatures.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadFieldCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadMapCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapFundPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapFundPdfRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapStockPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapStockPdfRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoIntBloombergAIMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoIntBloombergAIMTrnRowChangeEvent)
        
        ''' <summary>
        ''' ModelPortfolioFundDetails, ModelPortfolioFundList and ModelPortfolioOverview each have
        ''' their own delegate; a shared handler has to be written three times or wrapped.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundDetailsRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundListRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioOverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioOverviewRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntPrd2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntPrd2RowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent)
        
        ''' <summary>
        ''' The second parameter must be sp_MIDENOCustodianUploadProcessRowChangeEvent exactly; a
        ''' handler taking plain EventArgs cannot be bound to this delegate.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_MIDENOCustodianUploadProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_MIDENOCustodianUploadProcessRowChangeEvent)

        Partial Public Class FENNODEX_AIMS_CorpActionRowChangeEvent
            Inherits System.EventArgs

            ''' <summary>
            ''' Stores the row and action in eventRow and eventAction, which Row and Action read
            ''' back. No check is made, so a Nothing row is kept and Row then returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New(ByVal row As FENNODEX_AIMS_CorpActionRow, ByVal action As System.Data.DataRowAction)
                ' EventArgs carries no data of its own, so the two assignments that follow make up
                ' the entire state of the args.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            ''' <summary>
            ''' Returns whatever row the constructor stored. There is no setter, so the value stays
            ''' the same for the life of the instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Row() As FENNODEX_AIMS_CorpActionRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' DataRowAction is a flags enumeration. To test one bit, use And rather than =: Delete
            ''' is 1, so (Action And DataRowAction.Delete) &lt;&gt; 0 holds only when that bit is
            ''' set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Same shape as the args above, carrying a SELDALIX_MstJointAcctRow. Row and action are fixed
        ''' once the instance is built.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstJointAcctRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set once in the constructor. Because the field is Private and the property has no
            ''' setter, no code outside this class can replace the row.
            ''' </summary>
            Private eventRow As SELDALIX_MstJointAcctRow
            
            ''' <summary>
            ''' Holds the DataRowAction exactly as it was passed. The constructor accepts
            ''' combinations of flag bits, and it also accepts DataRowAction.Nothing, which is 0.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode makes a debugger running with Just My Code step over this
            ''' constructor, so break inside a handler rather than here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstJointAcctRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' If Action is Delete and the row has already been deleted, reading its current column
            ''' values throws DeletedRowInaccessibleException; read with DataRowVersion.Original
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstJointAcctRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' For a single action, compare with =. For a bit test, use And: Change is 2 and Add is
            ''' 16, so a value of 18 passes both (Action And DataRowAction.Change) &lt;&gt; 0 and
            ''' the Add test.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for SELDALIX_MstClient2 rows. This is a separate type from the SELDALIX_MstClient args,
        ''' so handlers for the two tables are not interchangeable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClient2RowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Typed to SELDALIX_MstClient2Row, so the constructor will not accept a
            ''' SELDALIX_MstClientRow.
            ''' </summary>
            Private eventRow As SELDALIX_MstClient2Row
            
            ''' <summary>
            ''' Fixed at construction like the row. Handlers cannot rewrite the action for the
            ''' handlers that run after them.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClient2Row, ByVal action As System.Data.DataRowAction)
                ' Runs EventArgs' parameterless constructor before the two fields below are
                ' filled.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClient2Row
                Get
                    ' Hands back the stored row, with no lookup or check.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for SELDALIX_MstClntFBank row events; row and action are read-only after construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClntFBankRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Private and written only by the constructor, so Row is the only way a handler can
            ''' reach it.
            ''' </summary>
            Private eventRow As SELDALIX_MstClntFBankRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' The only constructor, so an instance cannot exist without both a row and an action
            ''' being supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClntFBankRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClntFBankRow
                Get
                    ' Returns Nothing if the args were built with a Nothing row, since the
                    ' constructor does not reject one.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Returns the action unchanged, including values that combine several flag
                    ' bits.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for SELDALIX_TrnTrust row events. As with the others, the action must be checked
        ''' before the row's values are trusted to be readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_TrnTrustRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Typed to SELDALIX_TrnTrustRow. Rows of other tables are rejected when the code
            ''' compiles, not at run time.
            ''' </summary>
            Private eventRow As SELDALIX_TrnTrustRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Copies both arguments straight into the private fields; there is no defaulting and
            ''' no validation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_TrnTrustRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_TrnTrustRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' A handler that acts only on new rows can return early unless this equals
                    ' DataRowAction.Add, which is 16.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for SELDALIX_MstClient row events. This is distinct from the SELDALIX_MstClient2 and
        ''' SELDALIX_MstClient_GetSI args even though the names overlap.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClientRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' This field is private to SELDALIX_MstClientRowChangeEvent; the same-named field in
            ''' the MstClient2 and GetSI classes is separate storage.
            ''' </summary>
            Private eventRow As SELDALIX_MstClientRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' The only constructor, so both values must be known at the point where the args are
            ''' built.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClientRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClientRow
                Get
                    ' The stored row is returned as is, so two reads during one handler call give
                    ' the same object.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for TmpFENNODEX_AIMS_TradeImport_Sec rows. This is a separate type from the
        ''' TmpFENNODEX_AIMS_TradeImport args below, so each table's event needs its own handler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds a TmpFENNODEX_AIMS_TradeImport_SecRow, which cannot hold the row type of the
            ''' TradeImport table without the suffix.
            ''' </summary>
            Private eventRow As TmpFENNODEX_AIMS_TradeImport_SecRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImport_SecRow, ByVal action As System.Data.DataRowAction)
                ' The base call takes no arguments because EventArgs has nothing to set up.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImport_SecRow
                Get
                    ' The row stays fixed after construction, so a handler can keep this reference
                    ' after it returns and still point at the same row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for SELDALIX_SyncAmlataggingToFundGrpAssign row events, holding the row and action
        ''' unchanged for the handler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Set only in the constructor below; no other member of the class writes to it.
            ''' </summary>
            Private eventRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            
            ''' <summary>
            ''' Stored unvalidated. Treat unexpected flag combinations in the handler, not here.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow, ByVal action As System.Data.DataRowAction)
                ' MyBase.New is written without parentheses; in Visual Basic this is the same call
                ' as MyBase.New().
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' A plain read of the stored field; no work is deferred to this getter.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Args for TmpFENNODEX_AIMS_TradeImport rows; see the _Sec variant above for the sibling
        ''' table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImportRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Typed to TmpFENNODEX_AIMS_TradeImportRow; it is the counterpart of the _Sec args'
            ''' field.
            ''' </summary>
            Private eventRow As TmpFENNODEX_AIMS_TradeImportRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImportRow, ByVal action As System.Data.DataRowAction)
                ' Initialisation order does not matter here: the base constructor sets nothing,
                ' and the two fields are independent.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImportRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' This class has a single constructor, so code cannot create one without supplying both a
        ''' row and an action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Class SELDALIX_MstClient_GetSIRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' Typed to SELDALIX_MstClient_GetSIRow, so only rows of that table can be wrapped here.
            ''' </summary>
            Private eventRow As SELDALIX_MstClient_GetSIRow

            ''' <summary>
            ''' Written as DataRowAction without the System.Data prefix, which resolves through
            ''' Imports System.Data. It is the same type the other classes name in full.
            ''' </summary>
            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New(ByVal row As SELDALIX_MstClient_GetSIRow, ByVal action As DataRowAction)
                ' MyBase.New() with parentheses is the same call as the bare MyBase.New in the
                ' other classes.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Row() As SELDALIX_MstClient_GetSIRow
                Get
                    ' Returns the SELDALIX_MstClient_GetSIRow exactly as stored, with no
                    ' conversion.
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' The action is read back as stored; checking the row's own state is left to
                    ' the handler.
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Args for SELDALIX_GetForceSellTransaction row events. As in the class above, the short type
        ''' names depend on the file's imports.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Class SELDALIX_GetForceSellTransactionRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' Holds a SELDALIX_GetForceSellTransactionRow, set once by the constructor below.
            ''' </summary>
            Private eventRow As SELDALIX_GetForceSellTransactionRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New(ByVal row As SELDALIX_GetForceSellTransactionRow, ByVal action As DataRowAction)
                ' Base construction first, then the two assignments; EventArgs adds no fields that
                ' could conflict with them.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Row() As SELDALIX_GetForceSellTransactionRow
                Get
                    ' With no setter, handlers in a chain all read the same row reference from
                    ' this args object.
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' This is the last args class in DsProGenFo; it pairs an ApiOutboundQueueRow with its
        ''' DataRowAction in the same two-field pattern.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class ApiOutboundQueueRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As ApiOutboundQueueRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As ApiOutboundQueueRow, ByVal action As System.Data.DataRowAction)
                ' Uses the same construction order as the other args classes: base constructor,
                ' then the row, then the action.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As ApiOutboundQueueRow
                Get
                    ' Returns the ApiOutboundQueueRow passed to the constructor, or Nothing if
                    ' Nothing was passed.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Compare against DataRowAction members. A value of 0 is
                    ' DataRowAction.Nothing, and the constructor accepts it.
                    Return Me.eventAction
                End Get
            End Property
        End Class

    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateInstructionDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateInstructionDTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
        Public DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
        
        '''<remarks/>
        Public Sub New()
            ' Leaves DTInst as Nothing. When the message is serialized by XmlSerializer,
            ' IsNullable True on DTInst's XmlElement writes a Nothing table as an element marked
            ' nil rather than leaving it out.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            ' Fills the only body member in one step. Order 0 puts DTInst first in the body, and
            ' because IsWrapped is True, the table is nested inside the UpdateInstructionDT
            ' wrapper element.
            MyBase.New
            ' Stores the table reference it is given; any rows added to that table before the
            ' message is serialized are included in what is sent.
            Me.DTInst = DTInst
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateInstructionDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateInstructionDTResponse
        
        '''<remarks/>
        Public Sub New()
            ' The response contract declares no body members, so the reply is only the empty
            ' UpdateInstructionDTResponse wrapper element, and callers receive no data from it.
            MyBase.New
        End Sub
    End Class
    
End Namespace
