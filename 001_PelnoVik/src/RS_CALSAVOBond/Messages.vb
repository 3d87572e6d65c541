Option Strict Off
Option Explicit On

Namespace RS_CALSAVOBond
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBNDSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBNDSecurityRequest
        
        ''' <summary>
        ''' Only runs the Object constructor, so nothing is set up here. The class attribute makes
        ''' WCF wrap this request's body in an AddBNDSecurity element in the tempuri.org namespace.
        ''' XML element names match case-sensitively, so that name has to stay exactly as the
        ''' service expects it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBNDSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBNDSecurityResponse
        
        ''' <summary>
        ''' Reply side of AddBNDSecurity. The wrapper name is the request wrapper name with Response
        ''' added. WCF builds a typed reply through a public parameterless constructor like this one
        ''' and then fills whatever body members the type has.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBNDRatingByAgencyRank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBNDRatingByAgencyRankRequest
        
        ''' <summary>
        ''' The DeleteBNDRatingByAgencyRank request is always written inside its wrapper element
        ''' because IsWrapped is true. That element still appears when it has no child elements, so
        ''' the service sees an empty wrapper rather than an empty body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBNDRatingByAgencyRankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBNDRatingByAgencyRankResponse
        
        ''' <summary>
        ''' Response for DeleteBNDRatingByAgencyRank. Every request and response pair in this
        ''' namespace follows the same naming rule: the response wrapper is the request wrapper name
        ''' plus Response. Renaming one side without the other breaks that pairing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteInflationIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteInflationIndexRequest
        
        ''' <summary>
        ''' The DeleteInflationIndex wrapper is declared in the tempuri.org namespace. The reply
        ''' wrapper below uses the same namespace, so both must change together if the service
        ''' namespace ever moves.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteInflationIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteInflationIndexResponse
        
        ''' <summary>
        ''' Reply to DeleteInflationIndex. The base constructor call is the only work, so any fields
        ''' of the instance start at their default values until the reply is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSecurityRatingByAgency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteSecurityRatingByAgencyRequest
        
        ''' <summary>
        ''' Request whose body is wrapped as DeleteSecurityRatingByAgency. The EditorBrowsable
        ''' Advanced setting on the class hides it from IntelliSense lists when the editor is set to
        ''' hide advanced members, though it can still be used by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSecurityRatingByAgencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteSecurityRatingByAgencyResponse
        
        ''' <summary>
        ''' Reply wrapper DeleteSecurityRatingByAgencyResponse. The DebuggerStepThrough attribute on
        ''' the class makes the debugger step over this constructor instead of into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllAgency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllAgencyRequest
        
        ''' <summary>
        ''' GetAllAgency request wrapper. Like the other parameterless constructors here, it only
        ''' calls MyBase.New, and Object's constructor does nothing of its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllAgencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllAgencyResponse
        
        ''' <summary>
        ''' Reply for GetAllAgency, read from a GetAllAgencyResponse element. Keep this public
        ''' parameterless constructor so the reply type can be instantiated without arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDCashflowRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDCashflowRateRequest
        
        ''' <summary>
        ''' Request wrapped as GetBNDCashflowRate. The upper-case BND in the wrapper name is part of
        ''' the XML element name and must keep that exact casing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDCashflowRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDCashflowRateResponse
        
        ''' <summary>
        ''' Reply wrapped as GetBNDCashflowRateResponse. Its wrapper casing mirrors the request
        ''' wrapper exactly, as the pairing rule requires.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDRatingByRankAgency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDRatingByRankAgencyRequest
        
        ''' <summary>
        ''' The GetBNDRatingByRankAgency wrapper is a separate operation from GetBNDRatingByRank
        ''' further down. The two names differ only by the Agency suffix, so copying attributes
        ''' between these classes can silently point a message at the wrong operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDRatingByRankAgencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDRatingByRankAgencyResponse
        
        ''' <summary>
        ''' Reply for GetBNDRatingByRankAgency. It is kept distinct from the
        ''' GetBNDRatingByRankResponse wrapper of the shorter operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDRatingByRank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDRatingByRankRequest
        
        ''' <summary>
        ''' Request wrapped as GetBNDRatingByRank, the shorter of the two rank-based rating
        ''' operations.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDRatingByRankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDRatingByRankResponse
        
        ''' <summary>
        ''' Reply wrapped as GetBNDRatingByRankResponse. It pairs only with the request class
        ''' directly above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndRating", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndRatingRequest
        
        ''' <summary>
        ''' The GetBndRating wrapper uses mixed-case Bnd, unlike the BND operations above. Because
        ''' XML names are case-sensitive, GetBndRating and a hypothetical GetBNDRating would be
        ''' different elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndRatingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndRatingResponse
        
        ''' <summary>
        ''' Reply for GetBndRating. It keeps the same mixed-case Bnd spelling in its wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' With this constructor StockCode stays Nothing. When the body is written with
        ''' XmlSerializer, IsNullable:=true sends a null StockCode as an element marked xsi:nil
        ''' instead of leaving the element out. The service therefore still receives a StockCode
        ''' element, just with a nil value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience overload that fills the single body member, StockCode. With Order:=0 it is
        ''' the first child inside the GetBndSecurityByStockCode wrapper.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Me is required here because the parameter has the same name as the field and, in
            ' VB's case-insensitive scope, hides it. Without Me the line would assign the
            ' parameter to itself and leave the field Nothing.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndSecurityByStockCodeResult As dsCALSAVOBond.aaBndSecurityPdfDataTable
        
        ''' <summary>
        ''' Leaves GetBndSecurityByStockCodeResult as Nothing. This is the constructor used when the
        ''' reply is created before its body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result table directly, for example when a reply object is built by hand. The
        ''' table type comes from dsCALSAVOBond and is used as it stands.
        ''' </summary>
        Public Sub New(ByVal GetBndSecurityByStockCodeResult As dsCALSAVOBond.aaBndSecurityPdfDataTable)
            MyBase.New
            ' Me again separates the field from the same-named parameter. A null table is accepted
            ' here and, under XmlSerializer, is sent as a nil element because IsNullable is true.
            Me.GetBndSecurityByStockCodeResult = GetBndSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityWithBndType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecurityWithBndTypeRequest
        
        ''' <summary>
        ''' Request wrapped as GetBndSecurityWithBndType. Only the base constructor runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecurityWithBndTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecurityWithBndTypeResponse
        
        ''' <summary>
        ''' Reply wrapped as GetBndSecurityWithBndTypeResponse, following the request name plus
        ''' Response rule.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecuritysByStockCodeView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecuritysByStockCodeViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' The GetBndSecuritysByStockCodeView request also carries StockCode as its only body
        ''' member at Order 0. This constructor leaves it Nothing, which is sent as nil rather than
        ''' dropped.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Overload that sets StockCode. It goes to a different operation than
        ''' GetBndSecurityByStockCodeRequest, even though the body member looks the same.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' As in the other StockCode request, Me is needed because the parameter name shadows
            ' the field. Otherwise the field would never be set.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecuritysByStockCodeViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecuritysByStockCodeViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndSecuritysByStockCodeViewResult As dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable
        
        ''' <summary>
        ''' Leaves GetBndSecuritysByStockCodeViewResult as Nothing until the reply body is read into
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Overload that fills the result member with a
        ''' dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable. That type differs from the table
        ''' returned by GetBndSecurityByStockCodeResponse, so the two results are not
        ''' interchangeable.
        ''' </summary>
        Public Sub New(ByVal GetBndSecuritysByStockCodeViewResult As dsCALSAVOBond.viewaaBNDSecurityCALSAVODataTable)
            MyBase.New
            ' Me stores the parameter into the same-named field. A Nothing argument is kept as is,
            ' with no check.
            Me.GetBndSecuritysByStockCodeViewResult = GetBndSecuritysByStockCodeViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecuritys", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecuritysRequest
        
        ''' <summary>
        ''' The GetBndSecuritys wrapper name is spelled with Securitys. The name is matched
        ''' literally, so it must stay in that form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndSecuritysResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndSecuritysResponse
        
        ''' <summary>
        ''' Reply wrapped as GetBndSecuritysResponse. It keeps the same literal spelling as its
        ''' request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndTerm", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTermRequest
        
        ''' <summary>
        ''' Request wrapped as GetBndTerm. Only Object's constructor runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndTermResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTermResponse
        
        ''' <summary>
        ''' Reply for GetBndTerm, created through this parameterless constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTypeRequest
        
        ''' <summary>
        ''' Request wrapped as GetBndType. It is a separate operation from GetBndSecurityWithBndType
        ''' above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTypeResponse
        
        ''' <summary>
        ''' Reply wrapped as GetBndTypeResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLatestDateRatingByStockCodeNAgency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLatestDateRatingByStockCodeNAgencyRequest
        
        ''' <summary>
        ''' The GetLatestDateRatingByStockCodeNAgency request wrapper is kept with its name exactly
        ''' as written, including the N between StockCode and Agency.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLatestDateRatingByStockCodeNAgencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLatestDateRatingByStockCodeNAgencyResponse
        
        ''' <summary>
        ''' Reply for GetLatestDateRatingByStockCodeNAgency. Its wrapper name is the request name
        ''' plus Response.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityRatingByAgencyByStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityRatingByAgencyByStockRequest
        
        ''' <summary>
        ''' Request wrapped as GetSecurityRatingByAgencyByStock, in the same tempuri.org namespace
        ''' as every other wrapper in this namespace block.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityRatingByAgencyByStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityRatingByAgencyByStockResponse
        
        ''' <summary>
        ''' Reply wrapped as GetSecurityRatingByAgencyByStockResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedIndexValue", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedIndexValueRequest
        
        ''' <summary>
        ''' Request wrapped as GetSelectedIndexValue. As with the others, construction does nothing
        ''' beyond the base call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedIndexValueResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedIndexValueResponse
        
        ''' <summary>
        ''' Reply for GetSelectedIndexValue, read from its Response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertAgencyForAllSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertAgencyForAllSecurityRequest
        
        ''' <summary>
        ''' Request wrapped as InsertAgencyForAllSecurity, with the singular Security in the name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertAgencyForAllSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertAgencyForAllSecurityResponse
        
        ''' <summary>
        ''' Reply wrapped as InsertAgencyForAllSecurityResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertaaBNDSecurityRatingPDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertaaBNDSecurityRatingPDFRequest
        
        ''' <summary>
        ''' The InsertaaBNDSecurityRatingPDF wrapper ends in upper-case PDF.
        ''' UpdateaaBNDInflationIndexPdf and UpdateaaBndRatingPdf below use Pdf, so each casing must
        ''' be kept per operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertaaBNDSecurityRatingPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InsertaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' Reply for InsertaaBNDSecurityRatingPDF, with the same PDF casing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBNDCashflowRateDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBNDCashflowRateDTRequest
        
        ''' <summary>
        ''' Request wrapped as UpdateBNDCashflowRateDT, the update counterpart to the
        ''' GetBNDCashflowRate wrapper above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBNDCashflowRateDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBNDCashflowRateDTResponse
        
        ''' <summary>
        ''' Reply wrapped as UpdateBNDCashflowRateDTResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBNDInflationIndexPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBNDInflationIndexPdfRequest
        
        ''' <summary>
        ''' Request wrapped as UpdateaaBNDInflationIndexPdf. It mixes upper-case BND with a
        ''' lower-case Pdf ending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBNDInflationIndexPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBNDInflationIndexPdfResponse
        
        ''' <summary>
        ''' Reply for UpdateaaBNDInflationIndexPdf, with the casing unchanged.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBNDSecurityRatingPDF", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBNDSecurityRatingPDFRequest
        
        ''' <summary>
        ''' Request wrapped as UpdateaaBNDSecurityRatingPDF. It mirrors the Insert wrapper's casing
        ''' but names a different operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBNDSecurityRatingPDFResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' Reply wrapped as UpdateaaBNDSecurityRatingPDFResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBndRatingPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBndRatingPdfRequest
        
        ''' <summary>
        ''' Request wrapped as UpdateaaBndRatingPdf. Both Bnd and Pdf are mixed case here, unlike
        ''' the neighbouring rating wrappers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaBndRatingPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaBndRatingPdfResponse
        
        ''' <summary>
        ''' Reply for UpdateaaBndRatingPdf, the last request and response pair before the fault
        ''' type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for MessageText. It is read and written only through the property, so
        ''' every change also raises PropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, kept the same way as messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Declaring this event makes VB create a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order:=0 puts MessageText first in the XML. XmlSerializer requires that once any member
        ''' has an Order, every serialized public member also has one, so a new property here must
        ''' get Order 2 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Plain read of the field, with no notification and no default substitution; an
                ' unset value comes back as Nothing.
                Return Me.messageTextField
            End Get
            Set
                ' Stores the new value before notifying, so a handler that reads MessageText sees
                ' the updated text.
                Me.messageTextField = value
                ' Raised on every set, even when the value is unchanged. The string must match the
                ' property name, or handlers keyed on the name will miss the change.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places StackTraceText right after MessageText. With IsNullable a Nothing value
        ''' is written as a nil element rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                ' Same set-then-notify order as MessageText, so listeners never see the old stack
                ' text after the event.
                Me.stackTraceTextField = value
                ' The literal StackTraceText has to be updated by hand if the property is renamed.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived types can notify for their own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so a handler removed on another thread
            ' between the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Under VB precedence this reads as Not (propertyChanged Is Nothing), so the event
            ' fires only when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler with this instance as sender and the given
                ' property name. For example, setting MessageText passes "MessageText".
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
