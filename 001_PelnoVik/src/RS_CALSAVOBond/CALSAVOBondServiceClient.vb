Option Strict On
Option Explicit On


Namespace RS_CALSAVOBond
    
    ''' <summary>
    ''' This is a WCF client for ISDFBondService built on ClientBase. Each interface method passes
    ''' its request message unchanged to the channel ClientBase manages and returns the service's
    ''' response. Two String overloads wrap a StockCode in a request and unwrap the result table.
    ''' DebuggerStepThrough makes the debugger step over these members, and the client should be
    ''' closed, or aborted after a fault, once it is no longer needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOBondServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFBondService)
        Implements ISDFBondService
        
        ''' <summary>
        ''' This takes the endpoint for ISDFBondService from application configuration. ClientBase
        ''' throws InvalidOperationException if there is no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This selects the named endpoint element from configuration and uses its binding and
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This uses the named configuration endpoint but replaces its address with remoteAddress.
        ''' The string is turned into an EndpointAddress, so a malformed URI throws here rather than
        ''' at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the same as the previous constructor, but it takes a ready-made EndpointAddress,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This builds the client entirely from code without reading configuration, so both the
        ''' binding and the address must be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This forwards the request as is. ClientBase opens the channel on the first call if it is
        ''' not already open, and service faults or communication failures surface as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBNDSecurity(ByVal request As AddBNDSecurityRequest) As AddBNDSecurityResponse Implements ISDFBondService.AddBNDSecurity
            Return MyBase.Channel.AddBNDSecurity(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndSecuritys(ByVal request As GetBndSecuritysRequest) As GetBndSecuritysResponse Implements ISDFBondService.GetBndSecuritys
            Return MyBase.Channel.GetBndSecuritys(request)
        End Function
        
        ''' <summary>
        ''' This implements the interface's GetBndSecurityByStockCode under a longer public name,
        ''' because the short name belongs to the String overload below. Calls made through
        ''' ISDFBondService land here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFBondService_GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse Implements ISDFBondService.GetBndSecurityByStockCode
            Return MyBase.Channel.GetBndSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' This is the convenience form: it wraps StockCode in a request, calls through the
        ''' interface, and returns the typed table from the response.
        ''' </summary>
        Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As dsCALSAVOBond.aaBndSecurityPdfDataTable
            Dim inValue As GetBndSecurityByStockCodeRequest = New GetBndSecurityByStockCodeRequest()
            ' For example, GetBndSecurityByStockCode("XYZ") sends a request whose StockCode
            ' property is "XYZ". No trimming or empty check is applied.
            inValue.StockCode = StockCode
            ' Casting to ISDFBondService dispatches to the renamed implementation above instead of
            ' recursing into this overload.
            Dim retVal As GetBndSecurityByStockCodeResponse = CType(Me, ISDFBondService).GetBndSecurityByStockCode(inValue)
            ' This returns whatever table the response holds; no empty table is substituted here.
            Return retVal.GetBndSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' This is the interface implementation for the view query, renamed so that the String
        ''' overload below can take the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFBondService_GetBndSecuritysByStockCodeView(ByVal request As GetBndSecuritysByStockCodeViewRequest) As GetBndSecuritysByStockCodeViewResponse Implements ISDFBondService.GetBndSecuritysByStockCodeView
            Return MyBase.Channel.GetBndSecuritysByStockCodeView(request)
        End Function
        
        ''' <summary>
        ''' This follows the same wrap, call and unwrap sequence as GetBndSecurityByStockCode, but
        ''' returns a viewaaBNDSecurityCALSAVODataTable.
        ''' </summary>
        Public Function GetBndSecuritysByStockCodeView(ByVal StockCode As String) As dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable
            Dim inValue As GetBndSecuritysByStockCodeViewRequest = New GetBndSecuritysByStockCodeViewRequest()
            inValue.StockCode = StockCode
            ' Going through the interface reaches the renamed implementation above and so the
            ' channel, with one network round trip per call.
            Dim retVal As GetBndSecuritysByStockCodeViewResponse = CType(Me, ISDFBondService).GetBndSecuritysByStockCodeView(inValue)
            Return retVal.GetBndSecuritysByStockCodeViewResult
        End Function
        
        ''' <summary>
        ''' This is a plain pass-through: the caller builds the request message and reads the
        ''' response object directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndSecurityWithBndType(ByVal request As GetBndSecurityWithBndTypeRequest) As GetBndSecurityWithBndTypeResponse Implements ISDFBondService.GetBndSecurityWithBndType
            Return MyBase.Channel.GetBndSecurityWithBndType(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndType(ByVal request As GetBndTypeRequest) As GetBndTypeResponse Implements ISDFBondService.GetBndType
            Return MyBase.Channel.GetBndType(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndTerm(ByVal request As GetBndTermRequest) As GetBndTermResponse Implements ISDFBondService.GetBndTerm
            Return MyBase.Channel.GetBndTerm(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSelectedIndexValue(ByVal request As GetSelectedIndexValueRequest) As GetSelectedIndexValueResponse Implements ISDFBondService.GetSelectedIndexValue
            Return MyBase.Channel.GetSelectedIndexValue(request)
        End Function
        
        ''' <summary>
        ''' This forwards the update request. Whether anything is persisted is decided by the
        ''' service, since this method adds no local logic.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaBNDInflationIndexPdf(ByVal request As UpdateaaBNDInflationIndexPdfRequest) As UpdateaaBNDInflationIndexPdfResponse Implements ISDFBondService.UpdateaaBNDInflationIndexPdf
            Return MyBase.Channel.UpdateaaBNDInflationIndexPdf(request)
        End Function
        
        ''' <summary>
        ''' The delete request is sent as built by the caller, and this method performs no
        ''' confirmation or argument check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteInflationIndex(ByVal request As DeleteInflationIndexRequest) As DeleteInflationIndexResponse Implements ISDFBondService.DeleteInflationIndex
            Return MyBase.Channel.DeleteInflationIndex(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndRating(ByVal request As GetBndRatingRequest) As GetBndRatingResponse Implements ISDFBondService.GetBndRating
            Return MyBase.Channel.GetBndRating(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDRatingByRankAgency(ByVal request As GetBNDRatingByRankAgencyRequest) As GetBNDRatingByRankAgencyResponse Implements ISDFBondService.GetBNDRatingByRankAgency
            Return MyBase.Channel.GetBNDRatingByRankAgency(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaBndRatingPdf(ByVal request As UpdateaaBndRatingPdfRequest) As UpdateaaBndRatingPdfResponse Implements ISDFBondService.UpdateaaBndRatingPdf
            Return MyBase.Channel.UpdateaaBndRatingPdf(request)
        End Function
        
        ''' <summary>
        ''' This forwards the agency-and-rank delete request without any local filtering.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteBNDRatingByAgencyRank(ByVal request As DeleteBNDRatingByAgencyRankRequest) As DeleteBNDRatingByAgencyRankResponse Implements ISDFBondService.DeleteBNDRatingByAgencyRank
            Return MyBase.Channel.DeleteBNDRatingByAgencyRank(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDRatingByRank(ByVal request As GetBNDRatingByRankRequest) As GetBNDRatingByRankResponse Implements ISDFBondService.GetBNDRatingByRank
            Return MyBase.Channel.GetBNDRatingByRank(request)
        End Function
        
        ''' <summary>
        ''' This is a pass-through read; the response type defines what the caller gets back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBNDCashflowRate(ByVal request As GetBNDCashflowRateRequest) As GetBNDCashflowRateResponse Implements ISDFBondService.GetBNDCashflowRate
            Return MyBase.Channel.GetBNDCashflowRate(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBNDCashflowRateDT(ByVal request As UpdateBNDCashflowRateDTRequest) As UpdateBNDCashflowRateDTResponse Implements ISDFBondService.UpdateBNDCashflowRateDT
            Return MyBase.Channel.UpdateBNDCashflowRateDT(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLatestDateRatingByStockCodeNAgency(ByVal request As GetLatestDateRatingByStockCodeNAgencyRequest) As GetLatestDateRatingByStockCodeNAgencyResponse Implements ISDFBondService.GetLatestDateRatingByStockCodeNAgency
            Return MyBase.Channel.GetLatestDateRatingByStockCodeNAgency(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityRatingByAgencyByStock(ByVal request As GetSecurityRatingByAgencyByStockRequest) As GetSecurityRatingByAgencyByStockResponse Implements ISDFBondService.GetSecurityRatingByAgencyByStock
            Return MyBase.Channel.GetSecurityRatingByAgencyByStock(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaBNDSecurityRatingPDF(ByVal request As UpdateaaBNDSecurityRatingPDFRequest) As UpdateaaBNDSecurityRatingPDFResponse Implements ISDFBondService.UpdateaaBNDSecurityRatingPDF
            Return MyBase.Channel.UpdateaaBNDSecurityRatingPDF(request)
        End Function
        
        ''' <summary>
        ''' This sends the request unchanged. Any effect across all securities comes from the
        ''' service, not from this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertAgencyForAllSecurity(ByVal request As InsertAgencyForAllSecurityRequest) As InsertAgencyForAllSecurityResponse Implements ISDFBondService.InsertAgencyForAllSecurity
            Return MyBase.Channel.InsertAgencyForAllSecurity(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function InsertaaBNDSecurityRatingPDF(ByVal request As InsertaaBNDSecurityRatingPDFRequest) As InsertaaBNDSecurityRatingPDFResponse Implements ISDFBondService.InsertaaBNDSecurityRatingPDF
            Return MyBase.Channel.InsertaaBNDSecurityRatingPDF(request)
        End Function
        
        ''' <summary>
        ''' This forwards the delete request. Failures reach the caller as exceptions raised by the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteSecurityRatingByAgency(ByVal request As DeleteSecurityRatingByAgencyRequest) As DeleteSecurityRatingByAgencyResponse Implements ISDFBondService.DeleteSecurityRatingByAgency
            Return MyBase.Channel.DeleteSecurityRatingByAgency(request)
        End Function
        
        ''' <summary>
        ''' This is the last pass-through: it has the same one-line forwarding shape as every other
        ''' interface member of this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllAgency(ByVal request As GetAllAgencyRequest) As GetAllAgencyResponse Implements ISDFBondService.GetAllAgency
            Return MyBase.Channel.GetAllAgency(request)
        End Function
        
    End Class
End Namespace
