Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' ClientBase invokes this callback through the synchronization context captured when the
        ''' asynchronous call began. In a Windows Forms or WPF application, the matching Completed
        ''' event is therefore raised on the thread that started the call, and a handler that blocks
        ''' there blocks that thread too.
        ''' </summary>
        Private onGetReportWizardRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A BeginOperationDelegate is a delegate type nested in ClientBase. It receives an
        ''' operation's inputs as an Object array, plus an AsyncCallback and a state object, and
        ''' returns the IAsyncResult of the call it starts. The field has no initializer, so it
        ''' stays Nothing until it is assigned, and invoking it while Nothing raises a
        ''' NullReferenceException.
        ''' </summary>
        Private onBeginGetConnectionInfoDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' An EndOperationDelegate takes the IAsyncResult produced by the matching begin delegate
        ''' and returns the operation's outputs as an Object array. Under the Begin/End asynchronous
        ''' pattern it can only finish the call that this IAsyncResult stands for, so a begin field
        ''' must be paired with the end field of the same operation.
        ''' </summary>
        Private onEndGetConnectionInfoDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' From here to the end of the field list, the fields come in triples of begin, end and
        ''' completion callback for one operation each; GetReportWizardRecord has only its
        ''' completion field. When an operation is added or renamed, keep its three names and types
        ''' in step so that each part finds its partners.
        ''' </summary>
        Private onGetConnectionInfoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInsertReportWizardRecordDelegate As BeginOperationDelegate
        
        Private onEndInsertReportWizardRecordDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Like the other completion callbacks, this one runs through the captured synchronization
        ''' context, as described for the record-completion field above. Work done in it therefore
        ''' occupies the calling UI thread.
        ''' </summary>
        Private onInsertReportWizardRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteReportWizardRecordDelegate As BeginOperationDelegate
        
        Private onEndDeleteReportWizardRecordDelegate As EndOperationDelegate
        
        Private onDeleteReportWizardRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRepWizardLookUpDelegate As BeginOperationDelegate
        
        Private onEndGetRepWizardLookUpDelegate As EndOperationDelegate
        
        Private onGetRepWizardLookUpCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReportWizardTreeDelegate As BeginOperationDelegate
        
        Private onEndGetReportWizardTreeDelegate As EndOperationDelegate
        
        Private onGetReportWizardTreeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The permission-aware tree operation has its own triple, separate from the plain
        ''' GetReportWizardTree fields above. Assigning one set leaves the other Nothing, and the
        ''' two calls share no state through these fields.
        ''' </summary>
        Private onBeginGetReportWizardTreeWithPermissionDelegate As BeginOperationDelegate
        
        Private onEndGetReportWizardTreeWithPermissionDelegate As EndOperationDelegate
        
        Private onGetReportWizardTreeWithPermissionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginExportSupportDataDelegate As BeginOperationDelegate
        
        Private onEndExportSupportDataDelegate As EndOperationDelegate
        
        Private onExportSupportDataCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' All of these fields are Private and declared without Shared. Each client instance
        ''' therefore holds its own delegates, and two instances never see each other's assignments.
        ''' </summary>
        Private onBeginGetDynamicReportDataDelegate As BeginOperationDelegate
        
        Private onEndGetDynamicReportDataDelegate As EndOperationDelegate
        
        Private onGetDynamicReportDataCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetUnGroupedReportDelegate As BeginOperationDelegate
        
        Private onEndGetUnGroupedReportDelegate As EndOperationDelegate
        
        Private onGetUnGroupedReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRemoveReportGroupDelegate As BeginOperationDelegate
        
        Private onEndRemoveReportGroupDelegate As EndOperationDelegate
        
        Private onRemoveReportGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveReportGroupDelegate As BeginOperationDelegate
        
        Private onEndSaveReportGroupDelegate As EndOperationDelegate
        
        Private onSaveReportGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetColumnListDelegate As BeginOperationDelegate
        
        Private onEndGetColumnListDelegate As EndOperationDelegate
        
        Private onGetColumnListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReportTypeDelegate As BeginOperationDelegate
        
        Private onEndGetReportTypeDelegate As EndOperationDelegate
        
        Private onGetReportTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateRptTypeDelegate As BeginOperationDelegate
        
        Private onEndUpdateRptTypeDelegate As EndOperationDelegate
        
        Private onUpdateRptTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCreateRptTemplateDelegate As BeginOperationDelegate
        
        Private onEndCreateRptTemplateDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The template create and delete operations each keep separate fields. A create and a
        ''' delete can therefore be wired to different handlers without one overwriting the other.
        ''' </summary>
        Private onCreateRptTemplateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteRptTemplateDelegate As BeginOperationDelegate
        
        Private onEndDeleteRptTemplateDelegate As EndOperationDelegate
        
        Private onDeleteRptTemplateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReportTemplateByNameDelegate As BeginOperationDelegate
        
        Private onEndGetReportTemplateByNameDelegate As EndOperationDelegate
        
        Private onGetReportTemplateByNameCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveUserDefinedRptFileDelegate As BeginOperationDelegate
        
        Private onEndSaveUserDefinedRptFileDelegate As EndOperationDelegate
        
        Private onSaveUserDefinedRptFileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUserReportParamTagDelegate As BeginOperationDelegate
        
        Private onEndUserReportParamTagDelegate As EndOperationDelegate
        
        Private onUserReportParamTagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUserReportSecurityAssignDelegate As BeginOperationDelegate
        
        Private onEndUserReportSecurityAssignDelegate As EndOperationDelegate
        
        Private onUserReportSecurityAssignCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetUserDefinedReportListDelegate As BeginOperationDelegate
        
        Private onEndGetUserDefinedReportListDelegate As EndOperationDelegate
        
        Private onGetUserDefinedReportListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetProcSettingDelegate As BeginOperationDelegate
        
        Private onEndGetProcSettingDelegate As EndOperationDelegate
        
        Private onGetProcSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveProcSettingDelegate As BeginOperationDelegate
        
        Private onEndSaveProcSettingDelegate As EndOperationDelegate
        
        Private onSaveProcSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteRptTypeDelegate As BeginOperationDelegate
        
        Private onEndDeleteRptTypeDelegate As EndOperationDelegate
        
        Private onDeleteRptTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteProcSettingDelegate As BeginOperationDelegate
        
        Private onEndDeleteProcSettingDelegate As EndOperationDelegate
        
        Private onDeleteProcSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReportTrackDelegate As BeginOperationDelegate
        
        Private onEndReportTrackDelegate As EndOperationDelegate
        
        Private onReportTrackCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetRptDataDependencyListDelegate As BeginOperationDelegate
        
        Private onEndGetRptDataDependencyListDelegate As EndOperationDelegate
        
        Private onGetRptDataDependencyListCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCollateParamSettingbyTaskID and GetCollateParambyTaskID have separate triples even
        ''' though their names differ by only a few letters. When editing, check the name carefully
        ''' so that a begin field is not paired with the other operation's end or completion field.
        ''' </summary>
        Private onBeginGetCollateParamSettingbyTaskIDDelegate As BeginOperationDelegate
        
        Private onEndGetCollateParamSettingbyTaskIDDelegate As EndOperationDelegate
        
        Private onGetCollateParamSettingbyTaskIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCollateParambyTaskIDDelegate As BeginOperationDelegate
        
        Private onEndGetCollateParambyTaskIDDelegate As EndOperationDelegate
        
        Private onGetCollateParambyTaskIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetCollateEmailByMailGroupDelegate As BeginOperationDelegate
        
        Private onEndGetCollateEmailByMailGroupDelegate As EndOperationDelegate
        
        Private onGetCollateEmailByMailGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInsertCollateParamSettingDelegate As BeginOperationDelegate
        
        Private onEndInsertCollateParamSettingDelegate As EndOperationDelegate
        
        Private onInsertCollateParamSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInsertCollateParamDelegate As BeginOperationDelegate
        
        Private onEndInsertCollateParamDelegate As EndOperationDelegate
        
        Private onInsertCollateParamCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInsertCollateEmailDelegate As BeginOperationDelegate
        
        Private onEndInsertCollateEmailDelegate As EndOperationDelegate
        
        Private onInsertCollateEmailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateCollateEmailDelegate As BeginOperationDelegate
        
        Private onEndUpdateCollateEmailDelegate As EndOperationDelegate
        
        Private onUpdateCollateEmailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteCollateParamSettingDelegate As BeginOperationDelegate
        
        Private onEndDeleteCollateParamSettingDelegate As EndOperationDelegate
        
        Private onDeleteCollateParamSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteCollateParamDelegate As BeginOperationDelegate
        
        Private onEndDeleteCollateParamDelegate As EndOperationDelegate
        
        Private onDeleteCollateParamCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteCollateEmailDelegate As BeginOperationDelegate
        
        Private onEndDeleteCollateEmailDelegate As EndOperationDelegate
        
        Private onDeleteCollateEmailCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateCollateParamSettingDelegate As BeginOperationDelegate
        
        Private onEndUpdateCollateParamSettingDelegate As EndOperationDelegate
        
        Private onUpdateCollateParamSettingCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CollateParamUpdateInsert has its own triple, apart from the separate insert and update
        ''' operations above it. A change to one of those triples does not carry over to this one.
        ''' </summary>
        Private onBeginCollateParamUpdateInsertDelegate As BeginOperationDelegate
        
        Private onEndCollateParamUpdateInsertDelegate As EndOperationDelegate
        
        Private onCollateParamUpdateInsertCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetUserListDelegate As BeginOperationDelegate
        
        Private onEndGetUserListDelegate As EndOperationDelegate
        
        Private onGetUserListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPortfolioTrnDetailsDelegate As BeginOperationDelegate
        
        Private onEndPortfolioTrnDetailsDelegate As EndOperationDelegate
        
        Private onPortfolioTrnDetailsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is used exactly as declared. Its begin, end and completion fields follow the
        ''' same triple pattern as the rest.
        ''' </summary>
        Private onBeginGetaaDORDAVIORptQueryCalsavoByRepIDDelegate As BeginOperationDelegate
        
        Private onEndGetaaDORDAVIORptQueryCalsavoByRepIDDelegate As EndOperationDelegate
        
        Private onGetaaDORDAVIORptQueryCalsavoByRepIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInsertReportTableRecordDelegate As BeginOperationDelegate
        
        Private onEndInsertReportTableRecordDelegate As EndOperationDelegate
        
        Private onInsertReportTableRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteReportTableRecordDelegate As BeginOperationDelegate
        
        Private onEndDeleteReportTableRecordDelegate As EndOperationDelegate
        
        Private onDeleteReportTableRecordCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReportQueryDataDelegate As BeginOperationDelegate
        
        Private onEndGetReportQueryDataDelegate As EndOperationDelegate
        
        Private onGetReportQueryDataCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetReportPathByRepIDDelegate As BeginOperationDelegate
        
        Private onEndGetReportPathByRepIDDelegate As EndOperationDelegate
        
        Private onGetReportPathByRepIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetDxReportTreeListDelegate As BeginOperationDelegate
        
        Private onEndGetDxReportTreeListDelegate As EndOperationDelegate
        
        Private onGetDxReportTreeListCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' As with the report wizard tree, the Dx tree list has a plain variant and a permission
        ''' variant, each with its own independent triple of fields.
        ''' </summary>
        Private onBeginGetDxReportTreeListWithPermissionDelegate As BeginOperationDelegate
        
        Private onEndGetDxReportTreeListWithPermissionDelegate As EndOperationDelegate
        
        Private onGetDxReportTreeListWithPermissionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSplitReportPreviewByKeyAndExportDelegate As BeginOperationDelegate
        
        Private onEndSplitReportPreviewByKeyAndExportDelegate As EndOperationDelegate
        
        Private onSplitReportPreviewByKeyAndExportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last triple. Its completion field is the final member before the
        ''' constructors, so a new operation's fields belong after this line to keep the list in one
        ''' block.
        ''' </summary>
        Private onBeginGenerateDailySchedulerReportDelegate As BeginOperationDelegate
        
        Private onEndGenerateDailySchedulerReportDelegate As EndOperationDelegate
        
        Private onGenerateDailySchedulerReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reads the client endpoint for the IRadarReportService contract from the application
        ''' configuration file. ClientBase throws an InvalidOperationException when no endpoint for
        ''' that contract exists, or when several exist and none is picked by name. Once any call
        ''' faults, the channel cannot be reused and Close on the faulted client throws, so Abort is
        ''' what releases it and a new instance is needed for further calls.
        ''' </summary>
        Public Sub New()
            ' No connection is made while the object is constructed. The channel opens on an
            ' explicit Open or implicitly on the first operation call, so an unreachable or
            ' misconfigured service shows up at that point rather than here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of a client endpoint in configuration whose
        ''' contract is IRadarReportService; otherwise ClientBase throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' This overload is needed when configuration holds more than one client endpoint for
            ' the contract, because the parameterless form cannot choose among them. ClientBase
            ' rejects a Nothing name with an ArgumentNullException, and a name that matches no
            ' endpoint fails with an InvalidOperationException.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address. The
        ''' string is turned into an EndpointAddress, so it must be a well-formed absolute URI or
        ''' construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the address is replaced; timeouts, quotas and security settings still come from
            ' the named endpoint's binding. The new address's scheme must match that binding's
            ' transport: for example, an https address used with an endpoint whose binding uses
            ' plain http transport is rejected with an ArgumentException. A Nothing address is
            ' rejected as well.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but an EndpointAddress built by the caller can also
        ''' carry an identity and address headers, which a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Unlike the string overload, the caller's EndpointAddress object is passed straight
            ' to ClientBase. Whatever identity it carries is what secure bindings check the
            ' service against. The scheme must still match the binding taken from configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from the configuration file, so timeouts, message size quotas and security
        ''' settings come only from the binding object passed in. This overload suits an endpoint
        ''' chosen at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' ClientBase throws ArgumentNullException if either argument is Nothing. The binding's
            ' transport must fit the address scheme; for example, a BasicHttpBinding needs an http
            ' address, or an https one when its security mode is Transport.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Event GetReportWizardRecordCompleted As System.EventHandler(Of GetReportWizardRecordCompletedEventArgs)
                
    End Class
    
End Namespace
