' Each class carries the outcome of one asynchronous service call to the handler of its Completed
' event. The constructor passes the exception, the cancellation flag and the user state to the
' base AsyncCompletedEventArgs, and keeps the raw Object array of return values. Every getter
' first calls RaiseExceptionIfNecessary, so reading a result after a failure or cancellation
' throws instead of returning data. Only after that check does the getter cast a fixed slot of the
' array. Most classes read slot 0 alone, while GenerateDailySchedulerReportCompletedEventArgs
' reads slots 0 and 1, and no class calls another.
Namespace RS_RadarReport

    ''' <summary>
    ''' When stepping, the debugger steps over members of this class rather than into them. Every
    ''' class below carries the same pair of attributes, so all of them behave alike under the
    ''' debugger.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ExportSupportDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The constructor keeps the array reference it is given and makes no copy. The order in
        ''' which the caller filled the slots therefore decides what each getter reads. This class
        ''' uses slot 0 alone, which must hold a DataSet or Nothing.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception, cancelled and userState to the base sets Error, Cancelled and
            ' UserState, which RaiseExceptionIfNecessary checks later. Because the getter checks
            ' that state before it indexes results, a failed or cancelled instance never reaches
            ' the array, whatever it holds.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException that wraps Error
                ' when an exception was recorded. It throws an InvalidOperationException when
                ' Cancelled is True. Control reaches the cast only when neither holds.
                Me.RaiseExceptionIfNecessary
                ' For a reference type, CType acts as a cast. A Nothing slot yields Nothing, a
                ' DataSet or a subclass yields itself, and any other object throws
                ' InvalidCastException. An empty array throws IndexOutOfRangeException and a
                ' Nothing array throws NullReferenceException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetDynamicReportDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This is one of the three classes in this namespace whose result is the plain
        ''' System.Data.DataTable. A typed table derived from DataTable would also pass the cast
        ''' below.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUnGroupedReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The target is a nested typed table class of dsCALSAVOGeneral. A plain DataTable in slot
        ''' 0 fails the cast with InvalidCastException, even when its columns match.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' As in every getter here, the cast runs on each read, so a handler that reads
                ' Result twice gets the same object reference both times.
                Return CType(Me.results(0),dsCALSAVOGeneral.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RemoveReportGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This is the first result of value type. Here the conversion follows the Visual Basic
        ''' rules for Object to Boolean, not a plain reference cast.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Visual Basic converts Nothing to False here, so a missing value can't be told
                ' from an explicit False. A boxed Boolean unboxes directly, and a string such as
                ' "True" is parsed instead of throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetColumnListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The result shares the plain DataTable type with GetDynamicReportDataCompletedEventArgs
        ''' and GetUserListCompletedEventArgs. Only the class of the event args tells the three
        ''' outcomes apart.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReportTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This typed table is a nested class of dsCALSAVOGeneral. The slot must hold that exact
        ''' class or a subclass of it.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral.paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReportTemplateByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This table type belongs to dsCALSAVOGeneral. The list type read by
        ''' GetUserDefinedReportListCompletedEventArgs belongs to dsClReportWizard, so the two casts
        ''' target classes in different dataset types.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral.aaDORDAVIORptWizardTemplateSaveDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUserDefinedReportListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The cast names dsClReportWizard, not dsCALSAVOGeneral, and the two dataset classes are
        ''' not interchangeable. A table from one fails the cast to the other.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard.paaDORDAVIORptWizardTemplateSaveGetListDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetProcSettingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This getter follows the same sequence as the others: the state check, then the cast of
        ''' slot 0 to the dsClReportWizard table type.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard.aaDORDAVIORptUserRptProcSettingDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReportTrackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This class and GetRptDataDependencyListCompletedEventArgs expose the same table type. A
        ''' handler that works on the table from one can take the table from the other unchanged.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetRptDataDependencyListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The getter shares its type and its sequence with ReportTrackCompletedEventArgs. Only the
        ''' class of the event args shows which call produced the table.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral.aaDORDAVIORptDataDependencyListDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCollateParamSettingbyTaskIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The table class name starts with an underscore and is used as it stands. It differs from
        ''' the _CollateParamDataTable read by the next class, so the two results are not
        ''' interchangeable.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral._CollateParamSettingDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral._CollateParamSettingDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCollateParambyTaskIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Slot 0 must hold a dsCALSAVOGeneral._CollateParamDataTable or Nothing. Any other table
        ''' throws InvalidCastException once the state check passes.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral._CollateParamDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral._CollateParamDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetCollateEmailByMailGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The getter casts slot 0 to the dsCALSAVOGeneral mail list table, after the same check
        ''' for an error or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As dsCALSAVOGeneral._RptMailListDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsCALSAVOGeneral._RptMailListDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUserListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The result is a plain DataTable, so a handler gets no typed row accessors and must read
        ''' columns by name or index.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PortfolioTrnDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The cast names a table of DsProBndBo, a third dataset class besides dsCALSAVOGeneral and
        ''' dsClReportWizard.
        ''' </summary>
        Public ReadOnly Property Result() As DsProBndBo.sp_RPTMSTTRNDetailsDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DsProBndBo.sp_RPTMSTTRNDetailsDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetaaDORDAVIORptQueryCalsavoByRepIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The slot must hold the dsClReportWizard table type named in the signature, or Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard.aaDORDAVIORptQueryCalsavoDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReportQueryDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This getter casts slot 0 to dsClReportWizard.RepQueryDataTable after the usual state
        ''' check.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard.RepQueryDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard.RepQueryDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetReportPathByRepIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' For String, Visual Basic converts the Object with its own rules. Nothing stays Nothing,
        ''' and a boxed number becomes its text instead of throwing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler should test for Nothing before it uses the returned string, because a
                ' Nothing slot passes through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetDxReportTreeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' This class and GetDxReportTreeListWithPermissionCompletedEventArgs return the same tree
        ''' table type, so code that binds one result can bind the other.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard._ReportWizardTreeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard._ReportWizardTreeDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetDxReportTreeListWithPermissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The getter matches GetDxReportTreeListCompletedEventArgs step for step. Only the class
        ''' of the event args shows which call produced the table.
        ''' </summary>
        Public ReadOnly Property Result() As dsClReportWizard._ReportWizardTreeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),dsClReportWizard._ReportWizardTreeDataTable)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SplitReportPreviewByKeyAndExportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The Visual Basic Object to Integer rules apply. Nothing becomes 0, a boxed Integer
        ''' unboxes, and a string such as "12" parses to 12. A non-numeric string throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GenerateDailySchedulerReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This array needs two slots: slot 0 holds the text read by sErrMsg, and slot 1 holds the
        ''' Boolean read by Result. With a one-element array, sErrMsg still works but Result throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The message is a second returned value, read from its own slot rather than from Error.
        ''' </summary>
        Public ReadOnly Property sErrMsg() As String
            Get
                ' The message text also sits behind RaiseExceptionIfNecessary. On a recorded
                ' exception or a cancellation it can't be read at all, and the detail is in Error
                ' instead.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        ''' <summary>
        ''' Result reads slot 1, so the order of the two slots must not change without changing both
        ''' getters.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' For example, results of {"timeout", False} give sErrMsg "timeout" and Result
                ' False. Results of {Nothing, Nothing} give Nothing and False, because the Boolean
                ' conversion turns Nothing into False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class

End Namespace
