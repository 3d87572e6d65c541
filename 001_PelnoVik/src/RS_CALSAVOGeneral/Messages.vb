Option Strict Off
Option Explicit On

Namespace RS_CALSAVOGeneral
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEventLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEventLogRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtSource As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iEventNo As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPCName As String
        
        ''' <summary>
        ''' Starts with the three strings as Nothing and v_iEventNo as 0, ready for the fields to be
        ''' set one by one. Under XmlSerializer formatting, IsNullable:=true makes a Nothing string
        ''' go out as an explicit nil element instead of being left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in the same order as the Order values 0 to 4: type, source, number,
        ''' description, PC name. That is also the element order inside the AddEventLog wrapper, so
        ''' a new member needs a new Order and a matching argument position.
        ''' </summary>
        Public Sub New(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, ByVal v_sPCName As String)
            MyBase.New
            Me.v_sEvtType = v_sEvtType
            Me.v_sEvtSource = v_sEvtSource
            ' v_iEventNo is an Integer with no nil form, so it is always written. A message built
            ' empty sends 0, and 0 cannot be told apart from a number that was never set.
            Me.v_iEventNo = v_iEventNo
            Me.v_sEvtDesc = v_sEvtDesc
            Me.v_sPCName = v_sPCName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEventLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEventLogResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddEventLogResult As Boolean
        
        ''' <summary>
        ''' Reply to AddEventLogRequest, delivered inside an AddEventLogResponse wrapper. Built
        ''' empty, AddEventLogResult is False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member. A Boolean always serializes, so the reply carries True or
        ''' False and never nil.
        ''' </summary>
        Public Sub New(ByVal AddEventLogResult As Boolean)
            MyBase.New
            Me.AddEventLogResult = AddEventLogResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralStaticCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGeneralStaticCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTable As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qColumn As String
        
        ''' <summary>
        ''' Request body of two strings, v_qTable at Order 0 and v_qColumn at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String, so passing column before table still compiles and simply
        ''' sends the values in the wrong elements. The same pair, in the same order, appears in two
        ''' later requests.
        ''' </summary>
        Public Sub New(ByVal v_qTable As String, ByVal v_qColumn As String)
            MyBase.New
            Me.v_qTable = v_qTable
            Me.v_qColumn = v_qColumn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralStaticCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' Reply with no body members. The wrapper element arrives empty, so the call returns
        ''' nothing beyond completing or faulting.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmailNoticeNreceipt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EmailNoticeNreceiptRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sTempTrnID As String
        
        ''' <summary>
        ''' Single string member, sTempTrnID. SendMailListWithNoticeAndReceiptRequest further down
        ''' has the identical member, but the wrapper name differs, so one cannot stand in for the
        ''' other.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member. A Nothing id is sent as nil rather than dropped.
        ''' </summary>
        Public Sub New(ByVal sTempTrnID As String)
            MyBase.New
            Me.sTempTrnID = sTempTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmailNoticeNreceiptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EmailNoticeNreceiptResponse
        
        ''' <summary>
        ''' Empty reply for EmailNoticeNreceipt, with no result value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_GetLog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Email_GetLogRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public StartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public EndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Status As String
        
        ''' <summary>
        ''' StartDate and EndDate are Date values without IsNullable. A request built with this
        ''' constructor and left unchanged sends Date.MinValue for both rather than omitting them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order here is StartDate, EndDate, qFundCode, ReportType, Status.
        ''' Email_RefreshEmailStatusRequest takes qFundCode, ReportType, StartDate, EndDate, so
        ''' arguments carried from one call to the other must be reordered.
        ''' </summary>
        Public Sub New(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qFundCode As String, ByVal ReportType As String, ByVal Status As String)
            MyBase.New
            Me.StartDate = StartDate
            ' No check ties EndDate to StartDate. An end before the start is sent exactly as
            ' given.
            Me.EndDate = EndDate
            Me.qFundCode = qFundCode
            Me.ReportType = ReportType
            Me.Status = Status
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_GetLogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Email_GetLogResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Email_GetLogResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailNotificationDataTable
        
        ''' <summary>
        ''' Starts with Email_GetLogResult as Nothing, which the IsNullable setting writes as nil.
        ''' The result type is a typed table from PelnoVik.RS_RadarReport.dsCALSAVOGeneral, not from
        ''' this namespace.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference; the rows are not copied.
        ''' </summary>
        Public Sub New(ByVal Email_GetLogResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailNotificationDataTable)
            MyBase.New
            Me.Email_GetLogResult = Email_GetLogResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_RefreshEmailStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Email_RefreshEmailStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReportType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public StartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public EndDate As Date
        
        ''' <summary>
        ''' Holds four of the Email_GetLogRequest values without Status. Both Date members start at
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two strings come first here (Order 0 and 1) and the dates after (Order 2 and 3), the
        ''' reverse of the log request. Swapping the two strings still compiles.
        ''' </summary>
        Public Sub New(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            MyBase.New
            Me.qFundCode = qFundCode
            Me.ReportType = ReportType
            Me.StartDate = StartDate
            Me.EndDate = EndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Email_RefreshEmailStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Email_RefreshEmailStatusResponse
        
        ''' <summary>
        ''' Empty reply. Nothing about the refreshed status comes back in this message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateReportAttachmentAndSendMailInBackground", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateReportAttachmentAndSendMailInBackgroundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public reportPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public reportName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtInfo As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sOthAttachmentFiles() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sOthAttachmentFiles2() As Byte
        
        ''' <summary>
        ''' Carries a report path, report name, an untyped DataTable and two optional byte arrays.
        ''' Its five members match, name for name and order for order, a later request that also
        ''' takes reportPath, reportName and dtInfo; only the wrapper name selects the operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two arrays and the DataTable are stored by reference. Changing the caller's array or
        ''' table before the message is serialized changes what is sent.
        ''' </summary>
        Public Sub New(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            MyBase.New
            Me.reportPath = reportPath
            Me.reportName = reportName
            ' dtInfo is an untyped System.Data.DataTable, so its columns are whatever the caller
            ' built. A DataTable without a TableName cannot be serialized.
            Me.dtInfo = dtInfo
            ' Marked base64Binary, so the bytes travel as base64 text: every 3 bytes become 4
            ' characters, and a 300-byte array is about 400 characters. Nothing writes a nil
            ' element, not an empty one.
            Me.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            Me.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateReportAttachmentAndSendMailInBackgroundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateReportAttachmentAndSendMailInBackgroundResponse
        
        ''' <summary>
        ''' Empty reply. The caller learns only whether the call completed or faulted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBudget", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBudgetRequest
        
        ''' <summary>
        ''' No body members: the request is an empty GetBudget wrapper, so nothing in the body
        ''' selects what comes back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBudgetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBudgetResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBudgetResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable
        
        ''' <summary>
        ''' _BudgetDataTable is also the result of Get_BudgetDataByID and the input of
        ''' Update_Budget, so rows read through either call can be edited and sent back in the same
        ''' table type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table as given. A Nothing result serializes as nil.
        ''' </summary>
        Public Sub New(ByVal GetBudgetResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable)
            MyBase.New
            Me.GetBudgetResult = GetBudgetResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByStockcodeProductTypeCPcode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByStockcodeProductTypeCPcodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qCPCode As String
        
        ''' <summary>
        ''' Three string filters in Order 0 to 2: stock code, product type, CP code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All three parameters are String. Swapping product type and CP code compiles and puts
        ''' each value in the other's element.
        ''' </summary>
        Public Sub New(ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String)
            MyBase.New
            Me.qStockCode = qStockCode
            Me.qProductType = qProductType
            Me.qCPCode = qCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByStockcodeProductTypeCPcodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByStockcodeProductTypeCPcodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataByStockcodeProductTypeCPcodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
        
        ''' <summary>
        ''' Returns a FoDORDAVIOQuotationTrnDataTable, the same type GetDataByqQuotationID returns
        ''' and UpdateFoDORDAVIOQuotationTrn accepts.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference without copying rows.
        ''' </summary>
        Public Sub New(ByVal GetDataByStockcodeProductTypeCPcodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            MyBase.New
            Me.GetDataByStockcodeProductTypeCPcodeResult = GetDataByStockcodeProductTypeCPcodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByqQuotationID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByqQuotationIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qQuotationID As String
        
        ''' <summary>
        ''' Single member, qQuotationID, sent as a String. No format is checked here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal qQuotationID As String)
            MyBase.New
            Me.qQuotationID = qQuotationID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByqQuotationIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByqQuotationIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataByqQuotationIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
        
        ''' <summary>
        ''' Same result table type as the stock-code, product-type and CP-code lookup above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDataByqQuotationIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            MyBase.New
            Me.GetDataByqQuotationIDResult = GetDataByqQuotationIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmailSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEmailSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sEmailID As String
        
        ''' <summary>
        ''' Single string member, sEmailID. Nothing is sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sEmailID As String)
            MyBase.New
            Me.sEmailID = sEmailID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmailSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEmailSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEmailSettingResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable
        
        ''' <summary>
        ''' Its result type, _EmailSettingDataTable, is shared with GetEmailSettingbyIDResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmailSettingResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable)
            MyBase.New
            Me.GetEmailSettingResult = GetEmailSettingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmailSettingbyID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEmailSettingbyIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_settleID As String
        
        ''' <summary>
        ''' The member is named v_settleID, and that name is also the XML element name. Renaming the
        ''' field changes what goes on the wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal v_settleID As String)
            MyBase.New
            Me.v_settleID = v_settleID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmailSettingbyIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEmailSettingbyIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEmailSettingbyIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable
        
        ''' <summary>
        ''' Same _EmailSettingDataTable type as GetEmailSettingResponse, under a different wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmailSettingbyIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable)
            MyBase.New
            Me.GetEmailSettingbyIDResult = GetEmailSettingbyIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileUploadOptionCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFileUploadOptionCalsavoRequest
        
        ''' <summary>
        ''' Empty request for GetFileUploadOptionCalsavo: the wrapper carries no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFileUploadOptionCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFileUploadOptionCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFileUploadOptionCalsavoResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOFileUploadOptionCalsavoDataTable
        
        ''' <summary>
        ''' The result table comes from dsCALSAVOGeneral. No other reply shown here uses this table
        ''' type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileUploadOptionCalsavoResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOFileUploadOptionCalsavoDataTable)
            MyBase.New
            Me.GetFileUploadOptionCalsavoResult = GetFileUploadOptionCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptAttributeByAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptAttributeByAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strAttribute As String
        
        ''' <summary>
        ''' v_strAttribute is the only member. GetStockRptAttributeByAttributeRequest has the
        ''' identical member under another wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strAttribute As String)
            MyBase.New
            Me.v_strAttribute = v_strAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptAttributeByAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptAttributeByAttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundRptAttributeByAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        ''' <summary>
        ''' The result type comes from dsClReportWizard, not dsCALSAVOGeneral. The same
        ''' aaDORDAVIORptAttributeCalsavoDataTable is returned by three other operations here and is
        ''' the input of UpdateRptAttributeCalsavo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned table by reference.
        ''' </summary>
        Public Sub New(ByVal GetFundRptAttributeByAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            MyBase.New
            Me.GetFundRptAttributeByAttributeResult = GetFundRptAttributeByAttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroupValidationByFieldName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGroupValidationByFieldNameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFieldName As String
        
        ''' <summary>
        ''' Single string member, v_sFieldName, at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFieldName As String)
            MyBase.New
            Me.v_sFieldName = v_sFieldName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroupValidationByFieldNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGroupValidationByFieldNameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGroupValidationByFieldNameResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
        
        ''' <summary>
        ''' Returns the same aaDORDAVIOGrpValidationCalsavoDataTable type as GetGroupValidation,
        ''' which sends no field name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGroupValidationByFieldNameResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable)
            MyBase.New
            Me.GetGroupValidationByFieldNameResult = GetGroupValidationByFieldNameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroupValidation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGroupValidationRequest
        
        ''' <summary>
        ''' No body members, unlike the by-field-name variant above; the request body carries no
        ''' filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGroupValidationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGroupValidationResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGroupValidationResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
        
        ''' <summary>
        ''' Reply typed to the group-validation table, with nil sent if the result is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGroupValidationResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable)
            MyBase.New
            Me.GetGroupValidationResult = GetGroupValidationResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportAttributeByRptAttGrpNAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportAttributeByRptAttGrpNAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strRptAttGrp As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strAttribute As String
        
        ''' <summary>
        ''' Two strings: the attribute group v_strRptAttGrp at Order 0, then v_strAttribute at Order
        ''' 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows Order. Passing the attribute first still compiles, because both
        ''' are String.
        ''' </summary>
        Public Sub New(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String)
            MyBase.New
            Me.v_strRptAttGrp = v_strRptAttGrp
            Me.v_strAttribute = v_strAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportAttributeByRptAttGrpNAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportAttributeByRptAttGrpNAttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportAttributeByRptAttGrpNAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        ''' <summary>
        ''' Returns the dsClReportWizard attribute table, the same type as the other attribute
        ''' lookups.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportAttributeByRptAttGrpNAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            MyBase.New
            Me.GetReportAttributeByRptAttGrpNAttributeResult = GetReportAttributeByRptAttGrpNAttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportAttributeByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportAttributeByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        ''' <summary>
        ''' Single stock-code string, v_strStockCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strStockCode As String)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportAttributeByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReportAttributeByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReportAttributeByStockCodeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        ''' <summary>
        ''' Another reply carrying aaDORDAVIORptAttributeCalsavoDataTable, so a handler written for
        ''' one attribute lookup can read this result too.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportAttributeByStockCodeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            MyBase.New
            Me.GetReportAttributeByStockCodeResult = GetReportAttributeByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockRptAttributeByAttribute", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockRptAttributeByAttributeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strAttribute As String
        
        ''' <summary>
        ''' Same single member as GetFundRptAttributeByAttributeRequest. Only the wrapper name tells
        ''' the two operations apart.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strAttribute As String)
            MyBase.New
            Me.v_strAttribute = v_strAttribute
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockRptAttributeByAttributeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStockRptAttributeByAttributeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockRptAttributeByAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        ''' <summary>
        ''' Result typed like the fund attribute lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockRptAttributeByAttributeResult As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            MyBase.New
            Me.GetStockRptAttributeByAttributeResult = GetStockRptAttributeByAttributeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_BudgetDataByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_BudgetDataByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qBudgetCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Year As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_GroupTitle As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Currency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qAssetClass As String
        
        ''' <summary>
        ''' Five strings in Order 0 to 4: budget code, year, group title, currency, asset class.
        ''' v_Year is a String, so no numeric check happens before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With five String parameters in a row, any mix-up compiles. The argument order must be
        ''' kept exactly as declared.
        ''' </summary>
        Public Sub New(ByVal v_qBudgetCode As String, ByVal v_Year As String, ByVal v_GroupTitle As String, ByVal v_Currency As String, ByVal v_qAssetClass As String)
            MyBase.New
            Me.v_qBudgetCode = v_qBudgetCode
            Me.v_Year = v_Year
            Me.v_GroupTitle = v_GroupTitle
            Me.v_Currency = v_Currency
            Me.v_qAssetClass = v_qAssetClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_BudgetDataByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_BudgetDataByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_BudgetDataByIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable
        
        ''' <summary>
        ''' Carries _BudgetDataTable, matching GetBudget's result and Update_Budget's input.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_BudgetDataByIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable)
            MyBase.New
            Me.Get_BudgetDataByIDResult = Get_BudgetDataByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_RptWidgetByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_RptWidgetByUserIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_UserID As String
        
        ''' <summary>
        ''' Single member v_UserID, sent as a String.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_UserID As String)
            MyBase.New
            Me.v_UserID = v_UserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_RptWidgetByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_RptWidgetByUserIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_RptWidgetByUserIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable
        
        ''' <summary>
        ''' _RptWidgetDataTable is also the input type of Update_RptWidget.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_RptWidgetByUserIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable)
            MyBase.New
            Me.Get_RptWidgetByUserIDResult = Get_RptWidgetByUserIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_RptWidgetUserByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_RptWidgetUserByUserIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_UserID As String
        
        ''' <summary>
        ''' Same member name and type as Get_RptWidgetByUserIDRequest. The wrapper, and the result
        ''' type below, differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_UserID As String)
            MyBase.New
            Me.v_UserID = v_UserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_RptWidgetUserByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_RptWidgetUserByUserIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_RptWidgetUserByUserIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable
        
        ''' <summary>
        ''' Returns _RptWidgetUserDataTable, the type Update_RptWidgetUser sends back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Get_RptWidgetUserByUserIDResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable)
            MyBase.New
            Me.Get_RptWidgetUserByUserIDResult = Get_RptWidgetUserByUserIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoDataRequest
        
        ''' <summary>
        ''' Empty request; the wrapper carries no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOGeneralStaticCalsavoDataResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' aaDORDAVIOGeneralStaticCalsavoDataTable is also returned by the one-row and Sdf-by-table
        ''' calls and is sent by UpdateGeneralStaticCalsavo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticCalsavoDataResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticCalsavoDataResult = GetaaDORDAVIOGeneralStaticCalsavoDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTable As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qColumn As String
        
        ''' <summary>
        ''' Same two members as AddGeneralStaticCalsavoRequest, in the same order: table then
        ''' column.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_qTable As String, ByVal v_qColumn As String)
            MyBase.New
            Me.v_qTable = v_qTable
            Me.v_qColumn = v_qColumn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult As Boolean
        
        ''' <summary>
        ''' Unlike the one-row request, which has identical members, this reply carries only a
        ''' Boolean, which is False when built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A Boolean always serializes, so the reply never has a nil result.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult As Boolean)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult = GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoOneRowData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTable As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qColumn As String
        
        ''' <summary>
        ''' Members match the previous request exactly. Only the wrapper name routes it to the
        ''' one-row operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String, so keep table before column.
        ''' </summary>
        Public Sub New(ByVal v_qTable As String, ByVal v_qColumn As String)
            MyBase.New
            Me.v_qTable = v_qTable
            Me.v_qColumn = v_qColumn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' Returns the general-static table type, not a Boolean like the previous reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult = GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FieldName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_Date As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_IDCode As String
        
        ''' <summary>
        ''' The operation name puts the date first, but Order places v_Table, v_FieldName, v_Date,
        ''' v_IDCode. v_Date has no nil form and is Date.MinValue when built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor follows Order, so the date is the third argument.
        ''' </summary>
        Public Sub New(ByVal v_Table As String, ByVal v_FieldName As String, ByVal v_Date As Date, ByVal v_IDCode As String)
            MyBase.New
            Me.v_Table = v_Table
            Me.v_FieldName = v_FieldName
            Me.v_Date = v_Date
            Me.v_IDCode = v_IDCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
        
        ''' <summary>
        ''' aaDORDAVIOGeneralStaticHstDataTable is shared with the by-table-and-field reply and with
        ''' the Insert and Update SdHst requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult = GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FieldName As String
        
        ''' <summary>
        ''' Same first two members as the dated history request, without the date or ID code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_Table As String, ByVal v_FieldName As String)
            MyBase.New
            Me.v_Table = v_Table
            Me.v_FieldName = v_FieldName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
        
        ''' <summary>
        ''' Returns the history table type, nil if Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult = GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticSdfbyqTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticSdfbyqTableRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTable As String
        
        ''' <summary>
        ''' Single member, v_qTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_qTable As String)
            MyBase.New
            Me.v_qTable = v_qTable
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOGeneralStaticSdfbyqTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOGeneralStaticSdfbyqTableResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOGeneralStaticSdfbyqTableResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' Result typed like GetaaDORDAVIOGeneralStaticCalsavoDataResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOGeneralStaticSdfbyqTableResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOGeneralStaticSdfbyqTableResult = GetaaDORDAVIOGeneralStaticSdfbyqTableResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOManagerCalsavoByIntExt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOManagerCalsavoByIntExtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iIntExt As Integer
        
        ''' <summary>
        ''' v_iIntExt is an Integer and is always written. A request built empty sends 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the integer as given. This constructor checks no range.
        ''' </summary>
        Public Sub New(ByVal v_iIntExt As Integer)
            MyBase.New
            Me.v_iIntExt = v_iIntExt
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOManagerCalsavoByIntExtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOManagerCalsavoByIntExtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOManagerCalsavoByIntExtResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
        
        ''' <summary>
        ''' aaDORDAVIOMngCalsavoDataTable is also returned by GetaaDORDAVIOManagerCalsavo, which
        ''' takes no argument.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOManagerCalsavoByIntExtResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOManagerCalsavoByIntExtResult = GetaaDORDAVIOManagerCalsavoByIntExtResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOManagerCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOManagerCalsavoRequest
        
        ''' <summary>
        ''' No body members, in contrast to the ByIntExt request above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOManagerCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOManagerCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOManagerCalsavoResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
        
        ''' <summary>
        ''' Same manager table type as the ByIntExt reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOManagerCalsavoResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable)
            MyBase.New
            Me.GetaaDORDAVIOManagerCalsavoResult = GetaaDORDAVIOManagerCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtMgrCPCode As String
        
        ''' <summary>
        ''' Single member, v_sExtMgrCPCode, at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sExtMgrCPCode As String)
            MyBase.New
            Me.v_sExtMgrCPCode = v_sExtMgrCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' aaDORDAVIOMngExtMapCashCPPdfDataTable is returned by four requests here and sent back by
        ''' Update_aaDORDAVIOMngExtMapCashCPPdf.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            MyBase.New
            Me.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult = GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtMgrCPCode As String
        
        ''' <summary>
        ''' Stock code at Order 0 and external-manager code at Order 1. The by-ExtMgrCPCode request
        ''' puts v_sExtMgrCPCode at Order 0, so the same field sits at different positions in the
        ''' two messages.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String; reversing them compiles and sends each value in the other
        ''' element.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sExtMgrCPCode = v_sExtMgrCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' Shares the mapping table type with the other three lookups.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            MyBase.New
            Me.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult = GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Only v_sStockCode is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' Result type matches the other mapping replies.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            MyBase.New
            Me.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult = GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfRequest
        
        ''' <summary>
        ''' No filter members, unlike the three mapping lookups above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOMngExtMapCashCPPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOMngExtMapCashCPPdfResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOMngExtMapCashCPPdfResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' Returns the same mapping table type as the filtered variants.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetaaDORDAVIOMngExtMapCashCPPdfResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            MyBase.New
            Me.GetaaDORDAVIOMngExtMapCashCPPdfResult = GetaaDORDAVIOMngExtMapCashCPPdfResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetspGetCRExportDistinctValue", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetspGetCRExportDistinctValueRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParamName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_arrParamValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public i_Auto As Integer
        
        ''' <summary>
        ''' v_arrParamValue is declared as one String, not an array, so any list has to be packed
        ''' into that single string. i_Auto is an Integer and sends 0 when built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is report id, parameter name, parameter value, then i_Auto. The three
        ''' strings can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal i_Auto As Integer)
            MyBase.New
            Me.v_sRptID = v_sRptID
            Me.v_sParamName = v_sParamName
            Me.v_arrParamValue = v_arrParamValue
            Me.i_Auto = i_Auto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetspGetCRExportDistinctValueResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetspGetCRExportDistinctValueResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetspGetCRExportDistinctValueResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.spGetCRExportDistinctValueDataTable
        
        ''' <summary>
        ''' Returns spGetCRExportDistinctValueDataTable, used by no other reply shown.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetspGetCRExportDistinctValueResult As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.spGetCRExportDistinctValueDataTable)
            MyBase.New
            Me.GetspGetCRExportDistinctValueResult = GetspGetCRExportDistinctValueResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertGeneralStaticSdHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertGeneralStaticSdHstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
        
        ''' <summary>
        ''' Sends a whole history table as input. A DataTable is written as a DiffGram, which keeps
        ''' each row's state and original values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's table reference, so rows added before sending are included.
        ''' </summary>
        Public Sub New(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            MyBase.New
            Me.v_qDT = v_qDT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertGeneralStaticSdHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' Empty reply: no row count or status comes back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailListWithGenerateCrystalReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailListWithGenerateCrystalReportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public reportPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public reportName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtInfo As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sOthAttachmentFiles() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public ov_sOthAttachmentFiles2() As Byte
        
        ''' <summary>
        ''' Five members identical to GenerateReportAttachmentAndSendMailInBackgroundRequest; only
        ''' the wrapper name differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays and table are kept by reference, as in the background variant. Each array becomes
        ''' base64 text when sent.
        ''' </summary>
        Public Sub New(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            MyBase.New
            Me.reportPath = reportPath
            Me.reportName = reportName
            Me.dtInfo = dtInfo
            Me.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            Me.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailListWithGenerateCrystalReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailListWithGenerateCrystalReportResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailListWithNoticeAndReceipt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailListWithNoticeAndReceiptRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sTempTrnID As String
        
        ''' <summary>
        ''' Same single sTempTrnID member as EmailNoticeNreceiptRequest, under a different wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sTempTrnID As String)
            MyBase.New
            Me.sTempTrnID = sTempTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailListWithNoticeAndReceiptResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailListWithNoticeAndReceiptResponse
        
        ''' <summary>
        ''' Reply with no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailWithAttachments", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailWithAttachmentsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Host As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Username As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Password As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailFrom As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Port As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailTo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MailCc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Subject As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public body As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sAttachmentFiles As System.IO.MemoryStream
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AttachmentFileName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sOthAttachment As System.IO.MemoryStream
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sOthName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sOthAttachment2 As System.IO.MemoryStream
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sOthName2 As String
        
        ''' <summary>
        ''' Fifteen body members at Order 0 to 14. Port is the only value type and is 0 when built
        ''' empty; every other member may be Nothing and is then sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order equals Order. Host, Username, Password and MailFrom are adjacent strings,
        ''' so swaps among them compile silently. Port is fifth, and each stream argument is
        ''' followed by its file name.
        ''' </summary>
        Public Sub New(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As System.IO.MemoryStream, ByVal AttachmentFileName As String, ByVal sOthAttachment As System.IO.MemoryStream, ByVal sOthName As String, ByVal sOthAttachment2 As System.IO.MemoryStream, ByVal sOthName2 As String)
            MyBase.New
            Me.Host = Host
            Me.Username = Username
            Me.Password = Password
            Me.MailFrom = MailFrom
            ' The port is passed on as given, with no range check.
            Me.Port = Port
            Me.MailTo = MailTo
            Me.MailCc = MailCc
            Me.Subject = Subject
            Me.body = body
            ' Stores the MemoryStream object, not a copy of its bytes. Closing or rewriting it
            ' before the message is serialized affects what can be read from it.
            Me.ov_sAttachmentFiles = ov_sAttachmentFiles
            Me.AttachmentFileName = AttachmentFileName
            ' Second attachment stream, paired with sOthName at the next Order.
            Me.sOthAttachment = sOthAttachment
            Me.sOthName = sOthName
            ' Third attachment stream, paired with sOthName2 at Order 14.
            Me.sOthAttachment2 = sOthAttachment2
            Me.sOthName2 = sOthName2
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendMailWithAttachmentsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SendMailWithAttachmentsResponse
        
        ''' <summary>
        ''' Empty reply. A send outcome is visible only as completion or fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOQuotationTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOQuotationTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtTable As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
        
        ''' <summary>
        ''' Sends a FoDORDAVIOQuotationTrnDataTable, the type the two quotation lookups return. The
        ''' DiffGram form keeps each row's state.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtTable As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            MyBase.New
            Me.v_dtTable = v_dtTable
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOQuotationTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOQuotationTrnResponse
        
        ''' <summary>
        ''' No members in this reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateGeneralStaticCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateGeneralStaticCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' Sends the general-static table that the Get calls return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            MyBase.New
            Me.v_qDT = v_qDT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateGeneralStaticCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateGeneralStaticCalsavoResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateGeneralStaticSdHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateGeneralStaticSdHstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
        
        ''' <summary>
        ''' Same member name and type as InsertGeneralStaticSdHstRequest. The wrapper alone decides
        ''' whether the rows are inserted or updated.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            MyBase.New
            Me.v_qDT = v_qDT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateGeneralStaticSdHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateGeneralStaticSdHstResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptAttributeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateRptAttributeCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        ''' <summary>
        ''' The member is named DT, which is also its element name, and carries the dsClReportWizard
        ''' attribute table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRptAttributeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateRptAttributeCalsavoResponse
        
        ''' <summary>
        ''' Reply without members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_Budget", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_BudgetRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable
        
        ''' <summary>
        ''' Sends the _BudgetDataTable type that GetBudget returns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_BudgetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_BudgetResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_RptWidget", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_RptWidgetRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable
        
        ''' <summary>
        ''' Takes _RptWidgetDataTable, the result type of Get_RptWidgetByUserID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_RptWidgetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_RptWidgetResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_RptWidgetUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_RptWidgetUserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable
        
        ''' <summary>
        ''' Takes _RptWidgetUserDataTable, matching Get_RptWidgetUserByUserID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_RptWidgetUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_RptWidgetUserResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_aaDORDAVIOMngExtMapCashCPPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_aaDORDAVIOMngExtMapCashCPPdfRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' Sends the mapping table that the four mapping lookups return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_aaDORDAVIOMngExtMapCashCPPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_aaDORDAVIOMngExtMapCashCPPdfResponse
        
        ''' <summary>
        ''' Empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOPriceChangeLimitCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sLimitType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sCorpEvt As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public LimitPercentage As Double
        
        ''' <summary>
        ''' Two strings and a Double. LimitPercentage has no nil form and is 0 when built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores LimitPercentage unchanged. Any Double, negative or NaN included, is accepted
        ''' here.
        ''' </summary>
        Public Sub New(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double)
            MyBase.New
            Me.sLimitType = sLimitType
            Me.sCorpEvt = sCorpEvt
            Me.LimitPercentage = LimitPercentage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateaaDORDAVIOPriceChangeLimitCalsavoResult As Boolean
        
        ''' <summary>
        ''' The Boolean result is always written and is False when built empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member of the reply.
        ''' </summary>
        Public Sub New(ByVal UpdateaaDORDAVIOPriceChangeLimitCalsavoResult As Boolean)
            MyBase.New
            Me.UpdateaaDORDAVIOPriceChangeLimitCalsavoResult = UpdateaaDORDAVIOPriceChangeLimitCalsavoResult
        End Sub
    End Class
    
End Namespace
