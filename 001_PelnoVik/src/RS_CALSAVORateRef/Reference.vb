' Declares the event plumbing for a DataSet of GST, GAF, e-invoice, expense-payment and tax-rate
' tables and procedure results, plus the message contracts used to exchange two of those tables
' with a WCF service. Inside DsProGenGST, each delegate names one EventArgs class that captures a
' row and the DataRowAction applied to it, and handlers read both back through read-only
' properties. Outside it, GetGSTGAFByDateRequest sends a date range with v_COID, and
' GetGSTGAFByDateResponse returns an sp_GenerateGSTGAFDataTable. UpdateBoAAAGSTGAFTrnRequest sends
' a BoAAAGSTGAFTrnDataTable and gets back an empty response. The contract classes hold no logic,
' so their wrapper names, member orders and nullability settings alone define what goes over the
' wire.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef

    Partial Public Class DsProGenGST
        Inherits DataSet

        ''' <summary>
        ''' VB's relaxed delegate conversion lets a handler declared with e As EventArgs attach to
        ''' any of these delegates, because every event class below inherits EventArgs. A handler
        ''' declared with one specific row event class fits only the delegate that names that class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub LorvoVexExpPaymentTrnRowChangeEventHandler(sender As Object, e As LorvoVexExpPaymentTrnRowChangeEvent)

        ''' <summary>
        ''' Its event class, BoAAAGSTGAFTrnRowChangeEvent, is declared below. Its row type belongs
        ''' to the same table type that UpdateBoAAAGSTGAFTrnRequest carries in v_DT.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub BoAAAGSTGAFTrnRowChangeEventHandler(sender As Object, e As BoAAAGSTGAFTrnRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub BoAAAGSTPaymentTrnRowChangeEventHandler(sender As Object, e As BoAAAGSTPaymentTrnRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler(sender As Object, e As BoAAAGSTPmtRecTypeCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub BoAAAGSTPmtTypeCalsavoRowChangeEventHandler(sender As Object, e As BoAAAGSTPmtTypeCalsavoRowChangeEvent)

        ''' <summary>
        ''' The e parameter is checked at compile time. Passing an sp_GenerateEInvoiceRowChangeEvent
        ''' to this delegate is rejected even though the two classes have identical shapes, since
        ''' neither derives from the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub TmpEInvoiceHstRowChangeEventHandler(sender As Object, e As TmpEInvoiceHstRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaAAAEInvoiceCounterPartyCalsavoRowChangeEventHandler(sender As Object, e As aaAAAEInvoiceCounterPartyCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler(sender As Object, e As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaDORDAVIOExpPayeeCalsavoRowChangeEventHandler(sender As Object, e As aaDORDAVIOExpPayeeCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaDORDAVIOExpPaymentTypeCalsavoRowChangeEventHandler(sender As Object, e As aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaAAAGSTClientCalsavoRowChangeEventHandler(sender As Object, e As aaAAAGSTClientCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaDORDAVIOTaxRateCalsavoRowChangeEventHandler(sender As Object, e As aaDORDAVIOTaxRateCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub aaAAAVATRateCalsavoRowChangeEventHandler(sender As Object, e As aaAAAVATRateCalsavoRowChangeEvent)

        ''' <summary>
        ''' Row types named after functions and stored procedures get the same sender-plus-event
        ''' signature as the table rows above. Nothing in the delegate distinguishes a result row
        ''' from a stored one.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub fn_CalcUTFUpfrontFeeRowChangeEventHandler(sender As Object, e As fn_CalcUTFUpfrontFeeRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub spSplitServNGSTFeeRowChangeEventHandler(sender As Object, e As spSplitServNGSTFeeRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub sp_GenerateCreditNoteRowChangeEventHandler(sender As Object, e As sp_GenerateCreditNoteRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub sp_GenerateEInvoiceRowChangeEventHandler(sender As Object, e As sp_GenerateEInvoiceRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub sp_GenerateGAFTxtRowChangeEventHandler(sender As Object, e As sp_GenerateGAFTxtRowChangeEvent)

        ''' <summary>
        ''' sp_GenerateGSTGAFRow is the row type of the table that GetGSTGAFByDateResponse carries.
        ''' Handlers on this delegate and callers of that operation therefore work with the same row
        ''' class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub sp_GenerateGSTGAFRowChangeEventHandler(sender As Object, e As sp_GenerateGSTGAFRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Delegate Sub sp_GetFundExpenses4TranApprovalRowChangeEventHandler(sender As Object, e As sp_GetFundExpenses4TranApprovalRowChangeEvent)

        ''' <summary>
        ''' The row and action are set once by the constructor and exposed only through getters.
        ''' Every handler invoked for one raised event receives this same instance, so all of them
        ''' read identical values whatever order they run in.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class BoAAAGSTGAFTrnRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' The constructor stores row without a Nothing check. This field holds exactly what
            ''' the caller passed, Nothing included, and Row returns it unchanged.
            ''' </summary>
            Private eventRow As BoAAAGSTGAFTrnRow

            ''' <summary>
            ''' DataRowAction records what happened to the row, such as Add, Change, Delete, Commit
            ''' or Rollback. It is kept next to the row so one handler can serve several kinds of
            ''' change.
            ''' </summary>
            Private eventAction As DataRowAction

            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this constructor and the getters
            ''' below, so breakpoints inside them are not hit under Just My Code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As BoAAAGSTGAFTrnRow, action As DataRowAction)
                ' Runs EventArgs' parameterless constructor before the fields are filled.
                ' EventArgs needs no arguments, so this call adds no state.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As BoAAAGSTGAFTrnRow
                Get
                    ' The getter has no side effects. Reading Row any number of times leaves the
                    ' row and its table as they were.
                    Return Me.eventRow
                End Get
            End Property

            ''' <summary>
            ''' Example: a handler that totals newly inserted rows tests Action = DataRowAction.Add
            ''' and ignores Change. On Delete, reading the row's current-version columns throws
            ''' DeletedRowInaccessibleException, so a deleted row can only be read through
            ''' DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaAAAGSTClientCalsavo row changes. It follows the same row-and-action pattern
        ''' as BoAAAGSTGAFTrnRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaAAAGSTClientCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaAAAGSTClientCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaAAAGSTClientCalsavoRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaAAAGSTClientCalsavoRow
                Get
                    ' Typed as aaAAAGSTClientCalsavoRow. A handler attached with e As EventArgs
                    ' must first cast e to aaAAAGSTClientCalsavoRowChangeEvent to reach this
                    ' property.
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Nothing is a legal value here. A handler that uses Select Case
                    ' on Action needs a Case Else to cover it and any action it does not expect.
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for sp_GenerateGAFTxt result rows. Row is declared as sp_GenerateGAFTxtRow,
        ''' so handlers need no cast to reach that type's members.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class sp_GenerateGAFTxtRowChangeEvent
            Inherits EventArgs

            Private eventRow As sp_GenerateGAFTxtRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As sp_GenerateGAFTxtRow, action As DataRowAction)
                ' The two assignments are independent of each other. Swapping their order changes
                ' nothing a handler can observe, because the object is not visible to handlers
                ' until construction ends.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As sp_GenerateGAFTxtRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Its row type is also the element type of the table inside GetGSTGAFByDateResponse. The
        ''' same row class therefore appears both in these events and in the service result.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class sp_GenerateGSTGAFRowChangeEvent
            Inherits EventArgs

            Private eventRow As sp_GenerateGSTGAFRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As sp_GenerateGSTGAFRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As sp_GenerateGSTGAFRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' The action is a value captured at construction and does not track later edits. If the
        ''' row changes again after the event is raised, Action still reports the earlier action
        ''' while Row shows the row as it is when read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class spSplitServNGSTFeeRowChangeEvent
            Inherits EventArgs

            Private eventRow As spSplitServNGSTFeeRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As spSplitServNGSTFeeRow, action As DataRowAction)
                ' The constructor accepts any DataRowAction value, including combinations or
                ' Nothing. Validating the action is left to whoever reads it.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As spSplitServNGSTFeeRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaDORDAVIOExpPayeeCalsavo row changes, with the same fixed row and action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaDORDAVIOExpPayeeCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaDORDAVIOExpPayeeCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaDORDAVIOExpPayeeCalsavoRow, action As DataRowAction)
                ' Runs the same three steps as every other event constructor in this DataSet: base
                ' construction first, then row, then action.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaDORDAVIOExpPayeeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaDORDAVIOExpFundPayeeTaggingCalsavo row changes, with the same fixed row and
        ''' action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaDORDAVIOExpFundPayeeTaggingCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaDORDAVIOExpFundPayeeTaggingCalsavoRow, action As DataRowAction)
                MyBase.New()
                ' The row reference is the only link from this object to the data. Holding the
                ' event args keeps that row reachable for as long as the args are kept.
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class TmpEInvoiceHstRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' This field is private with no setter, and nothing else in this class writes to it.
            ''' The value passed to the constructor is the only one Row can ever return.
            ''' </summary>
            Private eventRow As TmpEInvoiceHstRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As TmpEInvoiceHstRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As TmpEInvoiceHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class sp_GenerateEInvoiceRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' sp_GenerateEInvoiceRowChangeEvent has the same shape as TmpEInvoiceHstRowChangeEvent
            ''' above, but the two are separate types. Code that handles both must either take
            ''' EventArgs and cast, or use two handlers.
            ''' </summary>
            Private eventRow As sp_GenerateEInvoiceRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As sp_GenerateEInvoiceRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As sp_GenerateEInvoiceRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class sp_GenerateCreditNoteRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' Row and action are stored exactly as given. A credit-note row event therefore
            ''' reports the row object the raiser chose, with no lookup or copy made here.
            ''' </summary>
            Private eventRow As sp_GenerateCreditNoteRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As sp_GenerateCreditNoteRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As sp_GenerateCreditNoteRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for LorvoVexExpPaymentTrn row changes, with the same fixed row and action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class LorvoVexExpPaymentTrnRowChangeEvent
            Inherits EventArgs

            Private eventRow As LorvoVexExpPaymentTrnRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As LorvoVexExpPaymentTrnRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As LorvoVexExpPaymentTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class sp_GetFundExpenses4TranApprovalRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' The row field is declared with the exact generated row type rather than DataRow.
            ''' Assigning a row from another table would fail to compile instead of failing at run
            ''' time.
            ''' </summary>
            Private eventRow As sp_GetFundExpenses4TranApprovalRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As sp_GetFundExpenses4TranApprovalRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As sp_GetFundExpenses4TranApprovalRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' The getter returns the stored enum value. Reading it never throws, even when
                    ' Row is Nothing.
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaAAAEInvoiceCounterPartyCalsavo row changes, with the same fixed row and
        ''' action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaAAAEInvoiceCounterPartyCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaAAAEInvoiceCounterPartyCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaAAAEInvoiceCounterPartyCalsavoRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaAAAEInvoiceCounterPartyCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaDORDAVIOTaxRateCalsavo row changes, with the same fixed row and action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaDORDAVIOTaxRateCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaDORDAVIOTaxRateCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaDORDAVIOTaxRateCalsavoRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaDORDAVIOTaxRateCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Event data for aaDORDAVIOExpPaymentTypeCalsavo row changes, with the same fixed row and action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class aaDORDAVIOExpPaymentTypeCalsavoRowChangeEvent
            Inherits EventArgs

            Private eventRow As aaDORDAVIOExpPaymentTypeCalsavoRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As aaDORDAVIOExpPaymentTypeCalsavoRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As aaDORDAVIOExpPaymentTypeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Class fn_CalcUTFUpfrontFeeRowChangeEvent
            Inherits EventArgs

            ''' <summary>
            ''' fn_CalcUTFUpfrontFeeRow is the row type of a function result. Its change events use
            ''' the same row-and-action storage as the table rows.
            ''' </summary>
            Private eventRow As fn_CalcUTFUpfrontFeeRow

            Private eventAction As DataRowAction

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Sub New(row As fn_CalcUTFUpfrontFeeRow, action As DataRowAction)
                MyBase.New()
                Me.eventRow = row
                ' This is the last of the event constructors. Like the others, it stores its
                ' arguments without inspecting the row's state or its table.
                Me.eventAction = action
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Row() As fn_CalcUTFUpfrontFeeRow
                Get
                    Return Me.eventRow
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class

    End Class

    ''' <summary>
    ''' IsWrapped True wraps the body members in one element named by WrapperName, so the three
    ''' fields travel as children of that element. The wrapper name and namespace must match the
    ''' service operation's request. EditorBrowsable Advanced hides the class from IntelliSense in
    ''' default editor settings.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), DebuggerStepThrough(), EditorBrowsableAttribute(EditorBrowsableState.Advanced), MessageContractAttribute(WrapperName:="GetGSTGAFByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetGSTGAFByDateRequest

        ' Fields
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)> _
        Public v_StartDate As Date
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. A request built with the parameterless
        ''' constructor sends the default Date value for both dates rather than omitting them.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)> _
        Public v_EndDate As Date
        ''' <summary>
        ''' With XmlSerializer, IsNullable True writes a Nothing v_COID as an element marked nil
        ''' instead of leaving it out. Order 2 places it after both dates, and renumbering any Order
        ''' changes the body layout the service parses.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2), XmlElement(IsNullable:=True)> _
        Public v_COID As String

        ' Methods
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The parameterless constructor above lets the serializer create an empty instance and
        ''' then fill its fields. This overload lets calling code set all three at once. No ordering
        ''' between the dates is checked, so a reversed range is sent as given.
        ''' </summary>
        Public Sub New(v_StartDate As Date, v_EndDate As Date, v_COID As String)
            ' Me. is required because the parameters share the fields' names. Without it, each
            ' line would assign a parameter to itself and leave the field at its default.
            Me.v_StartDate = v_StartDate
            Me.v_EndDate = v_EndDate
            Me.v_COID = v_COID
        End Sub
    End Class

    ''' <summary>
    ''' The response wrapper is named after the request wrapper with Response appended. Its single
    ''' body member carries the whole result table, so the contract needs no row count or paging
    ''' fields.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), DebuggerStepThrough(), EditorBrowsableAttribute(EditorBrowsableState.Advanced), MessageContractAttribute(WrapperName:="GetGSTGAFByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class GetGSTGAFByDateResponse

        ' Fields
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=True)> _
        Public GetGSTGAFByDateResult As DsProGenGST.sp_GenerateGSTGAFDataTable

        ' Methods
        Public Sub New()
        End Sub

        ''' <summary>
        ''' With XmlSerializer, a nil result element leaves GetGSTGAFByDateResult as Nothing.
        ''' Callers should test the field before enumerating its rows.
        ''' </summary>
        Public Sub New(GetGSTGAFByDateResult As DsProGenGST.sp_GenerateGSTGAFDataTable)
            Me.GetGSTGAFByDateResult = GetGSTGAFByDateResult
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same wrapping rules as the query request, but carries a whole
    ''' BoAAAGSTGAFTrnDataTable in v_DT. DebuggerStepThrough makes the debugger skip this class's
    ''' constructors while stepping.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), DebuggerStepThrough(), EditorBrowsableAttribute(EditorBrowsableState.Advanced), MessageContractAttribute(WrapperName:="UpdateBoAAAGSTGAFTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateBoAAAGSTGAFTrnRequest

        ' Fields
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=True)> _
        Public v_DT As DsProGenGST.BoAAAGSTGAFTrnDataTable

        ' Methods
        Public Sub New()
        End Sub

        ''' <summary>
        ''' v_DT may be Nothing. Because IsNullable is set on the member, a Nothing table is sent as
        ''' a nil element rather than dropped from the message.
        ''' </summary>
        Public Sub New(v_DT As DsProGenGST.BoAAAGSTGAFTrnDataTable)
            Me.v_DT = v_DT
        End Sub
    End Class

    ''' <summary>
    ''' The response has no body members, so the wrapper element arrives empty. Its arrival tells
    ''' the caller only that the update operation returned without a fault.
    ''' </summary>
    <GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), DebuggerStepThrough(), EditorBrowsableAttribute(EditorBrowsableState.Advanced), MessageContractAttribute(WrapperName:="UpdateBoAAAGSTGAFTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateBoAAAGSTGAFTrnResponse

        ' Methods
        Public Sub New()
        End Sub
    End Class

End Namespace
