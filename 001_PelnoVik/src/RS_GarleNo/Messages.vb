Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenAgingAnalysis", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenAgingAnalysisRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iTenor As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        ''' <summary>
        ''' The serializer calls this parameterless constructor when it reads a GenAgingAnalysis
        ''' message. It creates the object empty and then sets each field from the child element of
        ''' the same name. Until then v_dtValueDate holds the Date default of 1/1/0001, v_iTenor
        ''' holds 0 and v_sLoanAccCode holds Nothing.
        ''' </summary>
        Public Sub New()
            ' Only the Object base constructor runs, and no field is set here. A message built
            ' this way and sent without further setup carries every default value unchanged.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor builds a complete request in one call. Its arguments follow the Order
        ''' values 0, 1 and 2, so the body inside the GenAgingAnalysis wrapper is written as value
        ''' date, then tenor, then loan account code.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_iTenor As Integer, ByVal v_sLoanAccCode As String)
            MyBase.New
            ' Me is needed because each parameter has the same name as its field. Without Me, the
            ' parameter would be assigned to itself and the field would keep its default.
            Me.v_dtValueDate = v_dtValueDate
            ' No range check is made, so a tenor of 0 or a negative tenor is sent exactly as
            ' given.
            Me.v_iTenor = v_iTenor
            ' A Nothing code is accepted. XmlElement marks this field nullable, so it is written
            ' as an element flagged nil instead of being left out.
            Me.v_sLoanAccCode = v_sLoanAccCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenAgingAnalysisResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenAgingAnalysisResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GenAgingAnalysisResult As DSProLonBo.spLonAgingAnalysisDataTable
        
        ''' <summary>
        ''' The serializer uses this constructor when it reads a GenAgingAnalysisResponse. If the
        ''' reply's result element is nil, GenAgingAnalysisResult stays Nothing, so check it before
        ''' reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor wraps one typed table from DSProLonBo as the only body member, at Order
        ''' 0 inside the response wrapper.
        ''' </summary>
        Public Sub New(ByVal GenAgingAnalysisResult As DSProLonBo.spLonAgingAnalysisDataTable)
            MyBase.New
            ' The field holds the reference it is given, so the message points at the caller's
            ' table object.
            Me.GenAgingAnalysisResult = GenAgingAnalysisResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBorrowerCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBorrowerCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBorrowerCode As String
        
        ''' <summary>
        ''' Used on receipt: v_sBorrowerCode stays Nothing until the serializer reads the single
        ''' child of the GetBorrowerCode wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The request carries one string only. Empty and Nothing are both passed on unchanged, and
        ''' Nothing is written as a nil element because IsNullable is set.
        ''' </summary>
        Public Sub New(ByVal v_sBorrowerCode As String)
            MyBase.New
            ' Me separates the field from the parameter of the same name. Dropping it would leave
            ' the outgoing code as Nothing.
            Me.v_sBorrowerCode = v_sBorrowerCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBorrowerCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBorrowerCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBorrowerCodeResult As DSProLonBo.BoLonBorrowerCalsavoDataTable
        
        ''' <summary>
        ''' After deserialisation, GetBorrowerCodeResult is Nothing when the reply carries a nil
        ''' element, not an empty table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the borrower table returned for a code. The same table type is the body of
        ''' UpdateBorrowerCodeRequest, so rows read here can be sent back through that request.
        ''' </summary>
        Public Sub New(ByVal GetBorrowerCodeResult As DSProLonBo.BoLonBorrowerCalsavoDataTable)
            MyBase.New
            ' The table is stored as given, and no row or column check is made here.
            Me.GetBorrowerCodeResult = GetBorrowerCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateralMst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateralMstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        ''' <summary>
        ''' The serializer fills v_sLoanAccCode after creating the object through this constructor.
        ''' This class has the same single-string shape as GetLoanAppDetailsRequest, but its wrapper
        ''' name is GetCollateralMst.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The wrapper element name GetCollateralMst is what separates this request from the other
        ''' single loan-account-code requests. The field layout itself is identical to theirs.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String)
            MyBase.New
            ' The account code is copied into the body member at Order 0 without any trimming or
            ' validation.
            Me.v_sLoanAccCode = v_sLoanAccCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCollateralMstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCollateralMstResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCollateralMstResult As DSProLonBo.BoLonCollateralMstDataTable
        
        ''' <summary>
        ''' When the reply holds a nil element, the collateral table stays Nothing after
        ''' deserialisation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the collateral table. This is the same type as the ov_DTCollateral member of
        ''' UpdateLonAppRequest.
        ''' </summary>
        Public Sub New(ByVal GetCollateralMstResult As DSProLonBo.BoLonCollateralMstDataTable)
            MyBase.New
            ' Me is required here because the parameter shadows the field name.
            Me.GetCollateralMstResult = GetCollateralMstResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurLoanHoldingForLoanMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurLoanHoldingForLoanMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtMaturityDate As Date
        
        ''' <summary>
        ''' The Date field defaults to 1/1/0001 until the serializer sets it. Date is a value type,
        ''' so it has no IsNullable attribute and is always written as a value, never as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the body order: account code at 0, fund code at 1 and maturity date at
        ''' 2. The two strings may be Nothing, but the date always has a value.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dtMaturityDate As Date)
            MyBase.New
            ' This is the first of three assignments. Each one uses Me because every parameter
            ' shadows its field.
            Me.v_sLoanAccCode = v_sLoanAccCode
            Me.v_sFundCode = v_sFundCode
            ' The maturity date is sent with no comparison to any other date.
            Me.v_dtMaturityDate = v_dtMaturityDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurLoanHoldingForLoanMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurLoanHoldingForLoanMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurLoanHoldingForLoanMaturityResult As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable
        
        ''' <summary>
        ''' The result type is DsProGenBo.pvLorvoVexPositionMstExtHstDataTable, which is also the
        ''' result type of GetCurLoanHoldingResponse. Code that reads one result can therefore read
        ''' the other.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the holdings table. The only difference from GetCurLoanHoldingResponse is the
        ''' wrapper name GetCurLoanHoldingForLoanMaturityResponse.
        ''' </summary>
        Public Sub New(ByVal GetCurLoanHoldingForLoanMaturityResult As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable)
            MyBase.New
            ' The field receives the table reference unchanged.
            Me.GetCurLoanHoldingForLoanMaturityResult = GetCurLoanHoldingForLoanMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurLoanHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurLoanHoldingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' This request is GetCurLoanHoldingForLoanMaturityRequest without the maturity date. Both
        ''' strings start as Nothing until the serializer reads them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The account code is written at Order 0 and the fund code at Order 1. Swapping the
        ''' arguments would send each value under the other element's name.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String)
            MyBase.New
            ' Me makes each assignment target the field rather than the parameter.
            Me.v_sLoanAccCode = v_sLoanAccCode
            ' A Nothing fund code becomes a nil element because the field is marked IsNullable.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurLoanHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurLoanHoldingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurLoanHoldingResult As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable
        
        ''' <summary>
        ''' A nil result in the reply leaves GetCurLoanHoldingResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the same table type as the maturity-date variant.
        ''' </summary>
        Public Sub New(ByVal GetCurLoanHoldingResult As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable)
            MyBase.New
            ' Stores the table reference with no check.
            Me.GetCurLoanHoldingResult = GetCurLoanHoldingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreqDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFreqDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFreq As String
        
        ''' <summary>
        ''' The serializer creates the object here and then sets v_sFreq from the GetFreqDesc
        ''' wrapper's child.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The request carries only the frequency value. The matching response returns a single
        ''' string, not a table.
        ''' </summary>
        Public Sub New(ByVal v_sFreq As String)
            MyBase.New
            ' The frequency is sent exactly as given, with no check of case or length.
            Me.v_sFreq = v_sFreq
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreqDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFreqDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFreqDescResult As String
        
        ''' <summary>
        ''' GetFreqDescResult stays Nothing when the reply's element is nil. Guard against that
        ''' before using string members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a plain string result. This is one of the two responses here whose result is a
        ''' String.
        ''' </summary>
        Public Sub New(ByVal GetFreqDescResult As String)
            MyBase.New
            ' Assigns the string, and Nothing is allowed.
            Me.GetFreqDescResult = GetFreqDescResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreqSelectedIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFreqSelectedIndexRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCalcFreq As String
        
        ''' <summary>
        ''' v_sCalcFreq stays Nothing until set. Its request pairs with
        ''' GetFreqSelectedIndexResponse, whose result is an Integer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one frequency string in the GetFreqSelectedIndex wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sCalcFreq As String)
            MyBase.New
            ' Me is required because the parameter shadows the field.
            Me.v_sCalcFreq = v_sCalcFreq
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFreqSelectedIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFreqSelectedIndexResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetFreqSelectedIndexResult As Integer
        
        ''' <summary>
        ''' Integer is a value type with no IsNullable attribute. After this constructor the result
        ''' is 0, and that cannot be told apart from a real index of 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the index returned by the service. No range is enforced here, so a negative value
        ''' passes through unchanged.
        ''' </summary>
        Public Sub New(ByVal GetFreqSelectedIndexResult As Integer)
            MyBase.New
            ' Copies the index into the only body member.
            Me.GetFreqSelectedIndexResult = GetFreqSelectedIndexResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppByLoanAccCodeNAppDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppByLoanAccCodeNAppDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Both Date fields default to 1/1/0001 and both String fields to Nothing until the
        ''' serializer fills them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fields are written in Order 0 to 3: account code, start date, end date, status. Nothing
        ''' checks that the start date is on or before the end date.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sStatus As String)
            MyBase.New
            ' Each of the four assignments uses Me because the parameters shadow the fields.
            Me.v_sLoanAccCode = v_sLoanAccCode
            Me.v_dtStartDate = v_dtStartDate
            ' The end date is stored independently of the start date.
            Me.v_dtEndDate = v_dtEndDate
            ' A Nothing status is written as a nil element. It is not written as an empty string.
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppByLoanAccCodeNAppDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppByLoanAccCodeNAppDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanAppByLoanAccCodeNAppDateResult As DSProLonBo.pvGetLoanAppDataForApprovalDataTable
        
        ''' <summary>
        ''' After deserialisation the result may be Nothing when the reply element is nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is pvGetLoanAppDataForApprovalDataTable, which is different from the
        ''' table returned by GetLoanAppDetails.
        ''' </summary>
        Public Sub New(ByVal GetLoanAppByLoanAccCodeNAppDateResult As DSProLonBo.pvGetLoanAppDataForApprovalDataTable)
            MyBase.New
            ' Stores the table reference as given.
            Me.GetLoanAppByLoanAccCodeNAppDateResult = GetLoanAppByLoanAccCodeNAppDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        ''' <summary>
        ''' The serializer creates the object here and then sets v_sLoanAccCode from the
        ''' GetLoanAppDetails wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This is a single-string request with the same shape as GetLoanAppMstByAccCodeRequest.
        ''' Only the wrapper name routes the call differently.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String)
            MyBase.New
            ' Me separates the field from the parameter of the same name.
            Me.v_sLoanAccCode = v_sLoanAccCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanAppDetailsResult As DSProLonBo.BoLonApplicationCalsavoDataTable
        
        ''' <summary>
        ''' A nil result element leaves GetLoanAppDetailsResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds BoLonApplicationCalsavoDataTable. This is the type UpdateLonAppRequest sends as
        ''' v_DT and UpdateLonAppMstRequest sends as v_DTApp, so rows can be read here and returned
        ''' through either update.
        ''' </summary>
        Public Sub New(ByVal GetLoanAppDetailsResult As DSProLonBo.BoLonApplicationCalsavoDataTable)
            MyBase.New
            ' Assigns the table with no validation.
            Me.GetLoanAppDetailsResult = GetLoanAppDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppMstByAccCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppMstByAccCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        ''' <summary>
        ''' v_sLoanAccCode starts as Nothing and is set by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This request takes the same single account code as the View variant. The two differ only
        ''' in wrapper name and result type.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String)
            MyBase.New
            ' The code is copied as given.
            Me.v_sLoanAccCode = v_sLoanAccCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppMstByAccCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppMstByAccCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanAppMstByAccCodeResult As DSProLonBo.BoLonApplicationMstCalsavoDataTable
        
        ''' <summary>
        ''' A nil result element leaves the field as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds BoLonApplicationMstCalsavoDataTable, which is the type UpdateLonAppMstRequest
        ''' sends as v_DTAppMst.
        ''' </summary>
        Public Sub New(ByVal GetLoanAppMstByAccCodeResult As DSProLonBo.BoLonApplicationMstCalsavoDataTable)
            MyBase.New
            ' Me is needed because the field and the parameter share a name.
            Me.GetLoanAppMstByAccCodeResult = GetLoanAppMstByAccCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppMstByAccCodeView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppMstByAccCodeViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        ''' <summary>
        ''' The serializer fills v_sLoanAccCode after creating the object here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The wrapper name GetLoanAppMstByAccCodeView routes this call, while the body matches
        ''' GetLoanAppMstByAccCodeRequest.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String)
            MyBase.New
            ' Stores the account code unchanged.
            Me.v_sLoanAccCode = v_sLoanAccCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanAppMstByAccCodeViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanAppMstByAccCodeViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanAppMstByAccCodeViewResult As DSProLonBo.pvBoLonApplicationMstCalsavoDataTable
        
        ''' <summary>
        ''' A nil element leaves GetLoanAppMstByAccCodeViewResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type has a pv prefix, unlike the table returned by the non-View request. It
        ''' is not the type the update requests take, so it is not passed straight back into them.
        ''' </summary>
        Public Sub New(ByVal GetLoanAppMstByAccCodeViewResult As DSProLonBo.pvBoLonApplicationMstCalsavoDataTable)
            MyBase.New
            ' Assigns the table reference.
            Me.GetLoanAppMstByAccCodeViewResult = GetLoanAppMstByAccCodeViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanProjSchedule", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanProjScheduleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCFDate As Date
        
        ''' <summary>
        ''' v_dtCFDate defaults to 1/1/0001 until set, and the account code defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The account code is written at Order 0 and the date at Order 1. The date is a value
        ''' type, so it is always present in the body.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String, ByVal v_dtCFDate As Date)
            MyBase.New
            ' Me is required for both assignments because the parameters shadow the fields.
            Me.v_sLoanAccCode = v_sLoanAccCode
            ' No check is made on the date.
            Me.v_dtCFDate = v_dtCFDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanProjScheduleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanProjScheduleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanProjScheduleResult As DSProLonBo.spGenLoanProjScheduleDataTable
        
        ''' <summary>
        ''' A nil element leaves GetLoanProjScheduleResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the projected-schedule table from DSProLonBo.
        ''' </summary>
        Public Sub New(ByVal GetLoanProjScheduleResult As DSProLonBo.spGenLoanProjScheduleDataTable)
            MyBase.New
            ' Stores the table as given.
            Me.GetLoanProjScheduleResult = GetLoanProjScheduleResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Both strings start as Nothing and the Date starts at 1/1/0001 until the serializer sets
        ''' them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The body order is account code, trade date, fund code, transaction code, matching Order
        ''' 0 to 3. The argument order follows the same sequence.
        ''' </summary>
        Public Sub New(ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sTrnCode As String)
            MyBase.New
            ' Every assignment uses Me because each parameter shadows its field.
            Me.v_sLoanAccCode = v_sLoanAccCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            ' A Nothing transaction code is sent as nil, not omitted.
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLoanTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLoanTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLoanTrnResult As DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' A nil result element leaves GetLoanTrnResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds LorvoVexPositionTrnDataTable from DsProGenBo, not from DSProLonBo as most of the
        ''' loan results here do.
        ''' </summary>
        Public Sub New(ByVal GetLoanTrnResult As DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Assigns the table reference.
            Me.GetLoanTrnResult = GetLoanTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPymtStructure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPymtStructureRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iPymtIndex As Integer
        
        ''' <summary>
        ''' Integer defaults to 0. Since there is no nullable form, a request built with this
        ''' constructor asks for index 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one integer index, with no range check here. The reply is a plain string.
        ''' </summary>
        Public Sub New(ByVal v_iPymtIndex As Integer)
            MyBase.New
            ' Me is needed because the field and the parameter share a name.
            Me.v_iPymtIndex = v_iPymtIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPymtStructureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPymtStructureResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPymtStructureResult As String
        
        ''' <summary>
        ''' A nil element leaves GetPymtStructureResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This is the second response here whose result is a String.
        ''' </summary>
        Public Sub New(ByVal GetPymtStructureResult As String)
            MyBase.New
            ' Stores the string, and Nothing is allowed.
            Me.GetPymtStructureResult = GetPymtStructureResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecAgentCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecAgentCode As String
        
        ''' <summary>
        ''' v_sSecAgentCode stays Nothing until the serializer reads it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one agent code in the GetSecAgentCode wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sSecAgentCode As String)
            MyBase.New
            ' Copies the code unchanged.
            Me.v_sSecAgentCode = v_sSecAgentCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecAgentCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecAgentCodeResult As DSProLonBo.BoLonSecAgentCalsavoDataTable
        
        ''' <summary>
        ''' A nil element leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds BoLonSecAgentCalsavoDataTable, which is the same type UpdateSecAgentCodeRequest
        ''' sends.
        ''' </summary>
        Public Sub New(ByVal GetSecAgentCodeResult As DSProLonBo.BoLonSecAgentCalsavoDataTable)
            MyBase.New
            ' Assigns the table reference.
            Me.GetSecAgentCodeResult = GetSecAgentCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseLoanEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseLoanEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtRevDate As Date
        
        ''' <summary>
        ''' v_DT starts as Nothing and both dates start at 1/1/0001. Because the Dates are value
        ''' types, they are always written even if never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_DT is an untyped System.Data.DataTable, unlike the typed tables in the other requests.
        ''' The two dates follow it at Order 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date)
            MyBase.New
            ' The table is stored as given, and no schema or row check is made here.
            Me.v_DT = v_DT
            Me.v_dtAccDate = v_dtAccDate
            ' No check is made that the reversal date relates in any way to the accounting date.
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseLoanEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseLoanEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseLoanEventResult As Boolean
        
        ''' <summary>
        ''' Boolean defaults to False. A response built by this constructor and never filled reads
        ''' as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the single Boolean outcome of ReverseLoanEvent.
        ''' </summary>
        Public Sub New(ByVal ReverseLoanEventResult As Boolean)
            MyBase.New
            ' Me is required because the parameter shadows the field.
            Me.ReverseLoanEventResult = ReverseLoanEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBorrowerCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBorrowerCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DSProLonBo.BoLonBorrowerCalsavoDataTable
        
        ''' <summary>
        ''' v_DT stays Nothing until the serializer reads it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends a BoLonBorrowerCalsavoDataTable, which is the same type GetBorrowerCodeResponse
        ''' returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As DSProLonBo.BoLonBorrowerCalsavoDataTable)
            MyBase.New
            ' Stores the table reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBorrowerCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBorrowerCodeResponse
        
        ''' <summary>
        ''' The class has no body members, so the reply is an empty UpdateBorrowerCodeResponse
        ''' wrapper. It tells the caller only that the call returned without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLonAppMst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLonAppMstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTApp As DSProLonBo.BoLonApplicationCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTAppMst As DSProLonBo.BoLonApplicationMstCalsavoDataTable
        
        ''' <summary>
        ''' Both table fields start as Nothing until the serializer fills them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The application table is written at Order 0 and the master table at Order 1. Swapping
        ''' the arguments is blocked by their different types.
        ''' </summary>
        Public Sub New(ByVal v_DTApp As DSProLonBo.BoLonApplicationCalsavoDataTable, ByVal v_DTAppMst As DSProLonBo.BoLonApplicationMstCalsavoDataTable)
            MyBase.New
            ' Me is needed for each assignment because the parameters shadow the fields.
            Me.v_DTApp = v_DTApp
            ' The master table is stored independently. Nothing here checks that it matches the
            ' rows in v_DTApp.
            Me.v_DTAppMst = v_DTAppMst
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLonAppMstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLonAppMstResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateLonAppMstResult As Boolean
        
        ''' <summary>
        ''' UpdateLonAppMstResult defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome of the master update.
        ''' </summary>
        Public Sub New(ByVal UpdateLonAppMstResult As Boolean)
            MyBase.New
            ' Assigns the flag.
            Me.UpdateLonAppMstResult = UpdateLonAppMstResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLonApp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLonAppRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DSProLonBo.BoLonApplicationCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bUpdCollateral As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sLoanAccCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_DTCollateral As DSProLonBo.BoLonCollateralMstDataTable
        
        ''' <summary>
        ''' The table fields and the string start as Nothing, and v_bUpdCollateral starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four members are written in Order 0 to 3. The ov_ fields are ordinary body members
        ''' of the request and are sent along with v_DT and the flag.
        ''' </summary>
        Public Sub New(ByVal v_DT As DSProLonBo.BoLonApplicationCalsavoDataTable, ByVal v_bUpdCollateral As Boolean, ByVal ov_sLoanAccCode As String, ByVal ov_DTCollateral As DSProLonBo.BoLonCollateralMstDataTable)
            MyBase.New
            ' Each assignment uses Me because every parameter shadows its field.
            Me.v_DT = v_DT
            ' The flag is a value type, so it is always present in the body, and its default is
            ' False.
            Me.v_bUpdCollateral = v_bUpdCollateral
            Me.ov_sLoanAccCode = ov_sLoanAccCode
            ' A Nothing collateral table is written as a nil element.
            Me.ov_DTCollateral = ov_DTCollateral
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLonAppResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLonAppResponse
        
        ''' <summary>
        ''' The class has no body members, so the reply is an empty UpdateLonAppResponse wrapper
        ''' with no returned value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSecAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSecAgentCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DSProLonBo.BoLonSecAgentCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends the agent table of the same type that GetSecAgentCodeResponse returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As DSProLonBo.BoLonSecAgentCalsavoDataTable)
            MyBase.New
            ' Stores the table reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSecAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSecAgentCodeResponse
        
        ''' <summary>
        ''' The class has no members, so the reply carries only the empty wrapper element.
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
        ''' This is the backing store for MessageText. It is written only through the property
        ''' setter, so every change raises PropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' This is the backing store for StackTraceText. It follows the same rule as
        ''' messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent field for this event, and RaisePropertyChanged
        ''' reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 puts MessageText before StackTraceText in the fault's XML. A Nothing value is
        ''' written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, which is Nothing if it was never set.
                Return Me.messageTextField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read
                ' MessageText see the new text.
                Me.messageTextField = value
                ' The event fires on every set, even when the new value equals the old one. The
                ' property name passed here must match the property exactly for bound listeners to
                ' react.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts this element after MessageText.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack text.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Storing comes first for the same reason as in MessageText.
                Me.stackTraceTextField = value
                ' The name passed is "StackTraceText", which matches this property.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the single place where PropertyChanged is raised. It is Protected, so partial or
        ''' derived code can reuse it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied to a local variable first. If the last subscriber detaches
            ' between the check and the call, the local copy still holds a delegate, so the call
            ' cannot hit Nothing.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the event field is Nothing and nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                ' The event passes Me as the sender, together with the property name, to every
                ' attached handler.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
