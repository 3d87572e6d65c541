Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each delegate here is the handler signature for one table's row events. The e argument
        ''' carries the typed row plus a DataRowAction. Sender is typed Object, so a handler that
        ''' needs more than e must cast it. Handlers run on the thread that changed the row, so slow
        ''' work here slows every add, edit or delete on that table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAuditLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAuditLogRowChangeEvent)
        
        ''' <summary>
        ''' Handlers of this type get an aaDORDAVIOEmailAddCalsavoRowChangeEvent as e. A method
        ''' written for this table must take that type, or one of its base types, as its second
        ''' parameter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEmailAddCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEmailAddCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The e type here exposes Row as the typed aaDORDAVIOEnquiryCalsavoRow, so a handler reads
        ''' columns through that class without casting a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEnquiryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEnquiryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Every e type in this class derives from EventArgs. VB's relaxed delegate conversion
        ''' therefore lets one method declared as (sender As Object, e As EventArgs) attach to this
        ''' delegate and the others here, but such a method must cast e back before it can reach Row
        ''' or Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEventLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEventLogRowChangeEvent)
        
        ''' <summary>
        ''' Delegates combine into immutable invocation lists. Attaching the same method twice makes
        ''' it run twice for each row change, and one RemoveHandler takes away only one of those two
        ''' entries.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFileUploadHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFileUploadHstRowChangeEvent)
        
        ''' <summary>
        ''' Attached handlers run one after another in the order they were added. If one throws, the
        ''' handlers after it do not run for that change, and the exception leaves the invocation.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFileUploadOptionCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' aaDORDAVIOGeneralStaticHstRowChangeEvent and the GeneralStaticCalsavo event class share
        ''' a shape, but neither inherits from the other. A handler typed for one cannot be attached
        ''' through the delegate meant for the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGeneralStaticHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGeneralStaticHstRowChangeEvent)
        
        ''' <summary>
        ''' The e object keeps its row and action in private fields that are set only in its
        ''' constructor. No handler in a chain can swap the row or action that later handlers of the
        ''' same change receive.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGeneralStaticCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Because it is nested in dsCALSAVOGeneral, code outside refers to this delegate as
        ''' dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler. The same holds for
        ''' every delegate and event class declared in this block.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGrpValidationCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The delegate is a Sub, so a handler returns nothing. Its only ways to affect the code
        ''' that raised the event are changing the row it was given or throwing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent)
        
        ''' <summary>
        ''' Nothing in this signature says what sender holds. A handler that depends on it should
        ''' test it with TypeOf before casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A handler attached as a lambda can be detached only through that same delegate instance.
        ''' A second, identical lambda passed to RemoveHandler matches nothing, so keep the
        ''' reference if the handler must be removed later.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The two delegates that also carry RepWiz in their names, paaDORDAVIORepWizLookUp and
        ''' paaDORDAVIORepWizCALSAVOSelectUngroupReportID, take their own e types. Neither can stand
        ''' in for this one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORepWizCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORepWizCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Like every delegate in this block, this one takes (Object, e). It differs from the
        ''' others only in the e type, here aaDORDAVIORptDataDependencyListRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptDataDependencyListRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptDataDependencyListRowChangeEvent)
        
        ''' <summary>
        ''' Here CALSAVO is written in capitals while most names use Calsavo. VB names ignore case,
        ''' so either spelling refers to the same declaration, and two declarations differing only
        ''' in that case would clash in this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptTypeCALSAVORowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptTypeCALSAVORowChangeEvent)
        
        ''' <summary>
        ''' Pairs with aaDORDAVIORptWizardTemplateSaveRowChangeEvent. A handler declared with that
        ''' exact e type reads Row and Action with no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptWizardTemplateSaveRowChangeEvent)
        
        ''' <summary>
        ''' The e type is aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent. Attaching a method whose
        ''' second parameter is an unrelated EventArgs subclass is rejected, because that type is
        ''' neither this e type nor one of its bases.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers for aaDORDAVIOSqlEnqCalsavo rows attach and detach separately from those of
        ''' aaDORDAVIOEnquiryCalsavo above, since each table has its own delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSqlEnqCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent. Its two parameters are passed
        ''' ByVal, so a handler that reassigns e or sender affects only its own copy of the
        ''' reference.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A leading underscore is legal in a VB name when a letter or digit follows it.
        ''' _BudgetRowChangeEventHandler and the other underscore names below therefore need no
        ''' square brackets.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _BudgetRowChangeEventHandler(ByVal sender As Object, ByVal e As _BudgetRowChangeEvent)
        
        ''' <summary>
        ''' _CollateParam and _CollateParamSetting below have separate delegates and e types. A
        ''' handler typed for one cannot be attached through the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _CollateParamRowChangeEventHandler(ByVal sender As Object, ByVal e As _CollateParamRowChangeEvent)
        
        ''' <summary>
        ''' The e type is _CollateParamSettingRowChangeEvent, kept distinct from
        ''' _CollateParamRowChangeEvent even though the two names share a prefix.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _CollateParamSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _CollateParamSettingRowChangeEvent)
        
        ''' <summary>
        ''' Its e type, _EmailNotificationRowChangeEvent, is declared below and follows the same
        ''' two-field pattern as the other event classes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailNotificationRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailNotificationRowChangeEvent)
        
        ''' <summary>
        ''' This delegate is separate from _EmailNotification's. Handlers for attachment rows and
        ''' handlers for notification rows are attached and detached independently.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailNotificationAttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailNotificationAttachmentsRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with _EmailSettingRowChangeEvent, declared below with the same row-and-action
        ''' pair.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailSettingRowChangeEvent)
        
        ''' <summary>
        ''' The e type is _RptMailListRowChangeEvent. As with the rest, the row and action are read
        ''' from e, not from sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptMailListRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptMailListRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with _ReportWizardTreeRowChangeEvent. This delegate is not interchangeable with
        ''' the aaDORDAVIORepWizCalsavo one, because the e types differ.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _ReportWizardTreeRowChangeEventHandler(ByVal sender As Object, ByVal e As _ReportWizardTreeRowChangeEvent)
        
        ''' <summary>
        ''' _RptWidget and _RptWidgetUser below each have their own delegate, so a widget handler
        ''' and a widget-user handler need separate attachments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptWidgetRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptWidgetRowChangeEvent)
        
        ''' <summary>
        ''' The e type is _RptWidgetUserRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptWidgetUserRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptWidgetUserRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with pConvertNoToLetterRowChangeEvent, declared below with a typed
        ''' pConvertNoToLetterRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pConvertNoToLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As pConvertNoToLetterRowChangeEvent)
        
        ''' <summary>
        ''' The e type is paaDORDAVIORepWizLookUpRowChangeEvent. Its row type is its own, not
        ''' aaDORDAVIORepWizCalsavoRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizLookUpRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent. The long name is
        ''' used exactly as declared whenever the delegate is referenced.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent)
        
        ''' <summary>
        ''' The e type is paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent, separate from
        ''' the aaDORDAVIORptTypeCALSAVO event type above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent)
        
        ''' <summary>
        ''' sp_CollateParamInsertUpdate has its own e type. A handler typed for
        ''' _CollateParamRowChangeEvent cannot be attached through this delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CollateParamInsertUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CollateParamInsertUpdateRowChangeEvent)
        
        ''' <summary>
        ''' Its e class, FoDORDAVIOQuotationTrnRowChangeEvent, is the first full example below of
        ''' the pattern every event class here follows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOQuotationTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOQuotationTrnRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with GeneralLookUpRowChangeEvent. This is the last delegate in the list, and it
        ''' takes the same (Object, e) form as the rest.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GeneralLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As GeneralLookUpRowChangeEvent)
        
        Partial Public Class aaDORDAVIOAuditLogRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat this getter as non-user code. With Just
            ''' My Code on, stepping into e.Row does not stop here, and a breakpoint set here is not
            ''' hit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOAuditLogRow
                Get
                    ' This returns the row itself, not a snapshot. Column edits made through it
                    ' change the row in its table and can raise further row events while this one
                    ' is still being handled.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration. ChangeCurrentAndOriginal is 64 and does not
            ''' contain the Change bit, which is 2, so a test such as (Action And
            ''' DataRowAction.Change) &lt;&gt; 0 misses it. Compare Action with each value you
            ''' handle instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Action says what happened to the row, and it decides which row values are
                    ' still readable. After a delete, reading a column without asking for
                    ' DataRowVersion.Original throws DeletedRowInaccessibleException. Commit and
                    ' Rollback come from AcceptChanges and RejectChanges, where column values may
                    ' not have changed at all.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Every event class from here on has the same shape. A constructor takes the row and
        ''' action once, and two read-only properties expose them. Only the row type differs, so a
        ''' change to one should be mirrored in the rest to keep handlers consistent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoDORDAVIOQuotationTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field is private and written only in New below, so the row reference stays
            ''' fixed for the life of the object. The Row property is the only way to read it.
            ''' </summary>
            Private eventRow As FoDORDAVIOQuotationTrnRow
            
            ''' <summary>
            ''' Holds the DataRowAction passed to New. As an enum value it is copied in, so later
            ''' changes to the caller's variable never reach it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor is public, so code outside the dataset can build one of these too.
            ''' For example, a test can call a handler directly with a row and DataRowAction.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoDORDAVIOQuotationTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' The EventArgs base holds no data of its own; all state lives in the two fields
                ' set next, once, at construction.
                MyBase.New
                ' The row is stored as passed, with no check for Nothing. If a caller supplies
                ' Nothing, Row returns Nothing and handlers must allow for it.
                Me.eventRow = row
                ' Any DataRowAction value is accepted, including DataRowAction.Nothing and the
                ' ChangeOriginal and ChangeCurrentAndOriginal members. Handlers should not assume
                ' only Add, Change or Delete arrive.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The getter only returns the stored field. Reading e.Row repeatedly costs nothing and
            ''' always yields the same reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoDORDAVIOQuotationTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' No setter exists, and nothing else writes eventAction. Action therefore returns
            ''' exactly what New received: New(r, DataRowAction.Change) makes it return Change,
            ''' whose value is 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' This class does not override Equals, so two event objects holding the same
                    ' row and action are still unequal. Compare e.Row with Is and e.Action with =
                    ' instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' The class inherits EventArgs and is not NotInheritable. A subclass could carry extra
        ''' data and still reach handlers typed for this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOMngCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row is kept as the typed aaDORDAVIOMngCalsavoRow, so Row hands it back with no
            ''' cast.
            ''' </summary>
            Private eventRow As aaDORDAVIOMngCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The arguments map one to one: row goes to eventRow and action goes to eventAction.
            ''' Swapping them at a call site fails to compile, because one is a row and the other an
            ''' enum.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOMngCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs offers only a parameterless constructor, so this call takes no
                ' arguments. VB requires MyBase.New to be the first statement in New.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOMngCalsavoRow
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
        ''' Its Row type, aaDORDAVIOGeneralStaticCalsavoRow, differs from the Hst class's row type.
        ''' Code that handles both must either be written twice or take EventArgs and branch with
        ''' TypeOf.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOGeneralStaticCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOGeneralStaticCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Only the reference is stored. Edits made to this row after the event object
                ' exists show up through Row, because both point at one row object.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticCalsavoRow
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOGeneralStaticHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as aaDORDAVIOGeneralStaticHstRow, which separates this class from the
            ''' GeneralStaticCalsavo event above despite identical code.
            ''' </summary>
            Private eventRow As aaDORDAVIOGeneralStaticHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOGeneralStaticHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is kept as passed, with no mapping from one DataRowAction to another.
                ' A Rollback reaches the handler as Rollback.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticHstRow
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
        ''' This class does not override ToString, so logging e itself prints only the type name.
        ''' Log e.Action and chosen row columns instead.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOEnquiryCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOEnquiryCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOEnquiryCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Together with eventRow set just above, this completes the object's state. No
                ' other member here assigns either field.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOEnquiryCalsavoRow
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOEventLogRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field holds a reference, so an event object kept beyond its handler, for example
            ''' in a list, keeps this row reachable as well.
            ''' </summary>
            Private eventRow As aaDORDAVIOEventLogRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOEventLogRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The row is stored before the action, but the order has no effect: neither
                ' assignment reads the other field.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOEventLogRow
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOFileUploadOptionCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' In a caller compiled with Option Strict Off, as this file is, a plain DataRow
            ''' argument is converted at run time. The conversion throws InvalidCastException if the
            ''' row is not an aaDORDAVIOFileUploadOptionCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFileUploadOptionCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFileUploadOptionCalsavoRow
                Get
                    ' Returns the field unchanged. Nothing here checks whether the row is still
                    ' attached to a table.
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFileUploadHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private and typed aaDORDAVIOFileUploadHstRow. This class and
            ''' aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent cannot exchange rows, because their
            ''' row types differ.
            ''' </summary>
            Private eventRow As aaDORDAVIOFileUploadHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFileUploadHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFileUploadHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored enum value. A value outside the named DataRowAction
                    ' members would also be returned unchanged, since New does not check it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' The name starts with an underscore, matching its delegate
        ''' _EmailNotificationRowChangeEventHandler declared above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _EmailNotificationRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As _EmailNotificationRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailNotificationRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The notification row is stored as a reference. Any attachment rows are not
                ' reachable through this event object.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailNotificationRow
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed aaDORDAVIOMngExtMapCashCPPdfRow. The name is used exactly as declared, without
            ''' expansion.
            ''' </summary>
            Private eventRow As aaDORDAVIOMngExtMapCashCPPdfRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOMngExtMapCashCPPdfRow
                Get
                    ' A handler that caches this row should keep e.Row rather than e, so that the
                    ' event object itself can be released.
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
        ''' Carries attachment rows only. Notification rows arrive through
        ''' _EmailNotificationRowChangeEvent instead, so a handler that needs both must attach to
        ''' both delegates.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _EmailNotificationAttachmentsRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As _EmailNotificationAttachmentsRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailNotificationAttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailNotificationAttachmentsRow
                Get
                    ' This return is the only read of eventRow in the class.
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pConvertNoToLetterRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed pConvertNoToLetterRow. Like the other row fields, it is private and assigned
            ''' only once.
            ''' </summary>
            Private eventRow As pConvertNoToLetterRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pConvertNoToLetterRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pConvertNoToLetterRow
                Get
                    ' Same as every Row getter here: a plain field read with no conversion.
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _EmailSettingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the _EmailSettingRow given to New. Nothing in this class replaces it
            ''' afterwards.
            ''' </summary>
            Private eventRow As _EmailSettingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _EmailSettingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _EmailSettingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action as passed in. With the flags values, Add is 16 and Delete
                    ' is 1, and each event carries one value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This carries events for the report-wizard table, whose row type also fills the table
        ''' returned by GetReportWizardRecordResponse. The same rules apply as for the other event
        ''' classes here: read-only row and action, and stored without checks.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORepWizCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIORepWizCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Same contract as every constructor above. It keeps the row and action exactly as
            ''' given, so any check on them belongs to the code that raises the event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORepWizCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORepWizCalsavoRow
                Get
                    ' The getter returns the stored reference. A handler comparing it with Is
                    ' against rows in another table instance gets False unless it is the very same
                    ' row object.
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qRepID As String
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves qRepID as Nothing. Because the field is marked
            ' IsNullable:=true, a Nothing value is written as an element with xsi:nil="true"
            ' rather than being left out. The service therefore receives a null report id, not a
            ' missing parameter.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal qRepID As String)
            ' This overload sets the report id in one step. Passing Nothing here gives the same
            ' nil element as the parameterless constructor.
            MyBase.New
            ' qRepID is the only body member (Order 0). Its field name is also its element name
            ' inside the GetReportWizardRecord wrapper in the tempuri.org namespace. Renaming the
            ' field, changing that namespace or adding a member ahead of it changes the XML the
            ' service has to match. The value is stored exactly as given, with no trimming or
            ' format check here.
            Me.qRepID = qRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportWizardRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportWizardRecordResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportWizardRecordResult As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable
        
        '''<remarks/>
        Public Sub New()
            ' Built this way the response holds no table, and GetReportWizardRecordResult stays
            ' Nothing until something assigns it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetReportWizardRecordResult As dsCALSAVOGeneral.aaDORDAVIORepWizCalsavoDataTable)
            ' Assigning a DataTable stores a reference. Changes made to that table's rows after
            ' construction are what get serialized when the response is sent.
            MyBase.New
            ' The result table is likewise matched by field name to the
            ' GetReportWizardRecordResult element. With IsNullable:=true a nil element reads back
            ' as Nothing, so check for Nothing before reading rows. A table with no rows and a
            ' table that is Nothing are different outcomes. Its rows are aaDORDAVIORepWizCalsavoRow, the
            ' same type that aaDORDAVIORepWizCalsavoRowChangeEvent carries.
            Me.GetReportWizardRecordResult = GetReportWizardRecordResult
        End Sub
    End Class
    
End Namespace
