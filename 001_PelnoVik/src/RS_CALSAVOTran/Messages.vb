Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBndStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As dsCALSAVOBond.aaBndSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRating As dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public EffectMaturity As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_qRadioIndex As Integer
        
        ''' <summary>
        ''' Leaves all six body members at their defaults before a caller fills them. The three
        ''' tables and v_qStockCode start as Nothing, EffectMaturity starts as Date.MinValue and
        ''' v_qRadioIndex starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the MessageBodyMember Order values 0 to 5, so argument position equals
        ''' element position inside the AddBndStockSecurityWizard wrapper. For example, the fourth
        ''' argument becomes EffectMaturity at Order 3. No argument is checked here, so Nothing
        ''' tables are accepted as they are.
        ''' </summary>
        Public Sub New(ByVal DTBnd As dsCALSAVOBond.aaBndSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTRating As dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer)
            MyBase.New
            ' Me. is required because each parameter has the same name as its field. Without it,
            ' the assignment would write the parameter back to itself and leave the field unset.
            Me.DTBnd = DTBnd
            ' DTSec is second in this request (Order 1), after the bond table. The Dup requests
            ' further down put DTSec first, so argument order differs between the Add and Dup
            ' constructors even where their table types match.
            Me.DTSec = DTSec
            ' The rating table is stored as given and is not cloned. Because the field allows nil,
            ' passing Nothing here sends an explicit nil element at Order 2 rather than an empty
            ' table.
            Me.DTRating = DTRating
            ' EffectMaturity is a Date with no IsNullable setting, so it can never be Nothing. A
            ' request built without it still carries Date.MinValue in this position.
            Me.EffectMaturity = EffectMaturity
            ' The stock code is stored without trimming or checks. Nothing and an empty string
            ' stay distinct: Nothing goes out as a nil element.
            Me.v_qStockCode = v_qStockCode
            ' An Integer at Order 5, the last body element. Zero is both its default and a legal
            ' value, so an index that was never set looks the same on the wire as index 0.
            Me.v_qRadioIndex = v_qRadioIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBndStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBndStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddBndStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Until the result is assigned, AddBndStockSecurityWizardResult holds False. That is the
        ''' same as a False sent back by the service, so the default carries no separate meaning.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a single Boolean at Order 0 in the AddBndStockSecurityWizardResponse element. A
        ''' Boolean has no nil form, so the element always holds True or False.
        ''' </summary>
        Public Sub New(ByVal AddBndStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. separates the field from the parameter that shares its name; without it, the
            ' field would stay False.
            Me.AddBndStockSecurityWizardResult = AddBndStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCshStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsCALSAVOCash.aaCshSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Leaves DTCsh and DTSec as Nothing. If the request is sent that way, both Order 0 and
        ''' Order 1 go out as nil elements, because both fields are marked IsNullable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the cash table first and the shared security table second, matching Orders 0 and
        ''' 1. Unlike the bond request, there is no rating table, date or index to supply.
        ''' </summary>
        Public Sub New(ByVal DTCsh As dsCALSAVOCash.aaCshSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Stores the caller's table object directly; this constructor makes no copy, so later
            ' edits the caller makes to that table are seen by this request.
            Me.DTCsh = DTCsh
            ' DTSec has the same type as the DTSec of the other Add and Dup requests and as the
            ' table GetSecurityByStockCodeResponse returns, so a table read there can be passed in
            ' here.
            Me.DTSec = DTSec
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCshStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCshStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddCshStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False and stays False unless the serializer or the other
        ''' constructor sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member, the Boolean at Order 0 inside
        ''' AddCshStockSecurityWizardResponse.
        ''' </summary>
        Public Sub New(ByVal AddCshStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. is needed because the field and the parameter have the same name.
            Me.AddCshStockSecurityWizardResult = AddCshStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddDerStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As dsCALSAVODer.aaDerSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Both tables start as Nothing; neither one is created here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The derivative table is at Order 0 and DTSec at Order 1.
        ''' DupDerStockSecurityWizardRequest reverses these two positions and adds two more tables.
        ''' </summary>
        Public Sub New(ByVal DTDer As dsCALSAVODer.aaDerSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' DTDer has the same type that GetDerSecurityByStockCodeResponse returns, so a table
            ' fetched there can be stored in this field.
            Me.DTDer = DTDer
            ' Stored by reference together with DTDer, with no check that the two tables refer to
            ' the same stock.
            Me.DTSec = DTSec
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddDerStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddDerStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddDerStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The result field holds False until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Boolean body member at Order 0 of the AddDerStockSecurityWizardResponse
        ''' wrapper.
        ''' </summary>
        Public Sub New(ByVal AddDerStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Without Me. this line would assign the parameter to itself.
            Me.AddDerStockSecurityWizardResult = AddDerStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEqtStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Leaves DTEqt and DTSec as Nothing, which go out as nil elements if the request is sent
        ''' unchanged.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the equity table and Order 1 is DTSec; the parameter list follows that order.
        ''' </summary>
        Public Sub New(ByVal DTEqt As dsCALSAVOEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Its type matches GetEqtSecurityByStockCodeResult, so an equity table read through
            ' that response fits this field.
            Me.DTEqt = DTEqt
            ' The same shared security table type used by every Add and Dup request in this file.
            Me.DTSec = DTSec
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEqtStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEqtStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddEqtStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The Boolean result defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only constructor argument becomes the Order 0 Boolean inside
        ''' AddEqtStockSecurityWizardResponse.
        ''' </summary>
        Public Sub New(ByVal AddEqtStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. targets the field rather than the parameter of the same name.
            Me.AddEqtStockSecurityWizardResult = AddEqtStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundRptGrpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing and are sent as nil elements if left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FundCode goes to Order 0 and GrpCode to Order 1. DelFundRptGrpRequest and
        ''' GetFundRptGrpRequest take the same two strings in the same order.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            ' Stored without trimming, so surrounding spaces are sent as they are.
            Me.FundCode = FundCode
            ' GrpCode is a plain String, not checked against any table here.
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFundRptGrpResponse
        
        ''' <summary>
        ''' AddFundRptGrpResponse declares no body members, so the wrapped response is an empty
        ''' AddFundRptGrpResponse element and this constructor is its only member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGeneralSecurityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Leaves DT as Nothing. A request sent in that state carries a nil element at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DT is the only body member and uses the same security table type as the DTSec fields of
        ''' the wizard requests.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' The table reference is kept as passed; this constructor neither validates it nor
            ' copies it.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddGeneralSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddGeneralSecurityResponse
        
        ''' <summary>
        ''' No body members are declared, so this response carries no result value; the caller
        ''' learns only that the call returned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddProStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTPro As dsProProFo.aaProSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' DTPro and DTSec start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The product table is at Order 0 and DTSec at Order 1. Unlike Bnd, Csh, Der, Eqt and UTF,
        ''' this product table has no Dup request in this file.
        ''' </summary>
        Public Sub New(ByVal DTPro As dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Its type, aaProSecurityPdfDataTable, is the one
            ' GetaaProSecurityPdfByStockCodeResponse returns.
            Me.DTPro = DTPro
            ' Shares the security table type with the other wizard requests.
            Me.DTSec = DTSec
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddProStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddProStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddProStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The Boolean result holds False until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Order 0 Boolean of AddProStockSecurityWizardResponse.
        ''' </summary>
        Public Sub New(ByVal AddProStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. separates the field from the parameter that shares its name.
            Me.AddProStockSecurityWizardResult = AddProStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddUTFStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddUTFStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTUTF As DsProUTFFo.aaUTFSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Both tables start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DTUTF is at Order 0 and DTSec at Order 1. DupUTFStockSecurityWizardRequest puts DTSec
        ''' first.
        ''' </summary>
        Public Sub New(ByVal DTUTF As DsProUTFFo.aaUTFSecurityPdfDataTable, ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' DTUTF comes from DsProUTFFo; its namespace is spelled with a capital D, unlike the
            ' other dataset names here, and it is used as written.
            Me.DTUTF = DTUTF
            ' Stored by reference, with no check against DTUTF.
            Me.DTSec = DTSec
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddUTFStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddUTFStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddUTFStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The result defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the single Boolean result at Order 0.
        ''' </summary>
        Public Sub New(ByVal AddUTFStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Without Me. the field would stay False.
            Me.AddUTFStockSecurityWizardResult = AddUTFStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaPrincipalByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaPrincipalByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' v_Principal starts as Nothing and is sent as a nil element if left that way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only body member is one principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String)
            MyBase.New
            ' The string is stored as given, including an empty string.
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaPrincipalByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaPrincipalByPrincipalResponse
        
        ''' <summary>
        ''' The response is an empty wrapper element with no result field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_RpType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Fullname As String
        
        ''' <summary>
        ''' All three strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order Principal, RpType, Fullname matches Orders 0, 1 and 2.
        ''' GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest uses the same three fields in the
        ''' same order.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String, ByVal v_RpType As String, ByVal v_Fullname As String)
            MyBase.New
            ' Order 0 of the delete wrapper.
            Me.v_Principal = v_Principal
            ' Order 1; stored without validation.
            Me.v_RpType = v_RpType
            ' Order 2, the last element; Nothing is sent as nil.
            Me.v_Fullname = v_Fullname
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse
        
        ''' <summary>
        ''' The response declares no body members, so nothing comes back beyond the empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaTaggingByControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaTaggingByControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ControlPerson As String
        
        ''' <summary>
        ''' v_ControlPerson starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single string parameter becomes the Order 0 element.
        ''' </summary>
        Public Sub New(ByVal v_ControlPerson As String)
            MyBase.New
            ' Me. is needed because the field and the parameter share a name.
            Me.v_ControlPerson = v_ControlPerson
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteAmlaTaggingByControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteAmlaTaggingByControlPersonResponse
        
        ''' <summary>
        ''' An empty response wrapper with no result field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteImpRatioRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code comes first (Order 0) and stock code second (Order 1).
        ''' GetImpRatioByFundStockRequest uses the same pair in the same order, so one pair of
        ''' values can look up a record and then delete it.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sFundCode = v_sFundCode
            ' Stored as given; no check is made that both codes are present.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteImpRatioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteImpRatioResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteImpRatioResult As Boolean
        
        ''' <summary>
        ''' DeleteImpRatioResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike most delete responses here, this one carries a Boolean result at Order 0.
        ''' </summary>
        Public Sub New(ByVal DeleteImpRatioResult As Boolean)
            MyBase.New
            ' Me. assigns the field, not the parameter of the same name.
            Me.DeleteImpRatioResult = DeleteImpRatioResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteNUpdateAmlaTaggingByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteNUpdateAmlaTaggingByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_DT and v_sFundCode start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The tagging table is at Order 0 and the fund code at Order 1. The table type is the same
        ''' one the GetAmlaTagging responses return, so rows read there can be sent back here.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable, ByVal v_sFundCode As String)
            MyBase.New
            ' The table object is stored without copying, so later edits by the caller reach this
            ' request.
            Me.v_DT = v_DT
            ' Order 1; a Nothing fund code goes out as a nil element.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteNUpdateAmlaTaggingByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteNUpdateAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteNUpdateAmlaTaggingByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteNUpdateAmlaTaggingByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Both members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same table type as the fund-code variant, but keyed by v_sPrincipal at Order 1 instead
        ''' of a fund code.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable, ByVal v_sPrincipal As String)
            MyBase.New
            ' Stores the table reference as given.
            Me.v_DT = v_DT
            ' Order 1 principal string.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteNUpdateAmlaTaggingByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteNUpdateAmlaTaggingByPrincipalResponse
        
        ''' <summary>
        ''' The response declares no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundRptGrpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' FundCode and GrpCode start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same two strings in the same order as AddFundRptGrpRequest: FundCode at Order
        ''' 0, GrpCode at Order 1.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            ' Stored as given.
            Me.FundCode = FundCode
            ' Stored as given.
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DelFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DelFundRptGrpResponse
        
        ''' <summary>
        ''' An empty response wrapper with no result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupBndStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTBnd As dsCALSAVOBond.aaBndSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSecRating As dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable
        
        ''' <summary>
        ''' All five tables start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order runs DTSec, DTBnd, DTRpt, DTLimit, DTSecRating (0 to 4). DTSec is first here but
        ''' second in AddBndStockSecurityWizardRequest, so arguments cannot be passed across in the
        ''' same positions.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTBnd As dsCALSAVOBond.aaBndSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable)
            MyBase.New
            ' Order 0, the shared security table.
            Me.DTSec = DTSec
            ' Order 1, the same bond table type as AddBnd and GetBndSecurityByStockCode.
            Me.DTBnd = DTBnd
            ' DTRpt comes from dsClReportWizard and appears only in the Dup requests of this file.
            Me.DTRpt = DTRpt
            ' DTLimit's type begins with an underscore, _Limit_StockAttributeDataTable, and is
            ' used as written.
            Me.DTLimit = DTLimit
            ' Order 4, the last element. It is named DTSecRating here but DTRating in the Add
            ' request, although both have the same type.
            Me.DTSecRating = DTSecRating
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupBndStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupBndStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupBndStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Order 0 Boolean of DupBndStockSecurityWizardResponse.
        ''' </summary>
        Public Sub New(ByVal DupBndStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. separates the field from the parameter.
            Me.DupBndStockSecurityWizardResult = DupBndStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupCshStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCsh As dsCALSAVOCash.aaCshSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' All four tables start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order runs DTSec, DTCsh, DTRpt, DTLimit (0 to 3). There is no rating table, unlike the
        ''' bond Dup request.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTCsh As dsCALSAVOCash.aaCshSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            ' Order 0.
            Me.DTSec = DTSec
            ' The same cash table type as AddCsh and GetCshSecurityByStockCode.
            Me.DTCsh = DTCsh
            ' Report attribute table, Order 2.
            Me.DTRpt = DTRpt
            ' Limit table, Order 3; Nothing is sent as nil.
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupCshStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupCshStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupCshStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the single Boolean result.
        ''' </summary>
        Public Sub New(ByVal DupCshStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. targets the field.
            Me.DupCshStockSecurityWizardResult = DupCshStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupDerStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTDer As dsCALSAVODer.aaDerSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' All four tables start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same layout as the cash Dup request, with the derivative table at Order 1.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTDer As dsCALSAVODer.aaDerSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            ' Order 0, the shared security table.
            Me.DTSec = DTSec
            ' Order 1, the same type as in AddDer and GetDerSecurityByStockCode.
            Me.DTDer = DTDer
            ' Order 2.
            Me.DTRpt = DTRpt
            ' Order 3, the last element.
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupDerStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupDerStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupDerStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' The result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Order 0 Boolean.
        ''' </summary>
        Public Sub New(ByVal DupDerStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. is required because the names match.
            Me.DupDerStockSecurityWizardResult = DupDerStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupEqtStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTEqt As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' Four Nothing tables until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DTSec, DTEqt, DTRpt, DTLimit map to Orders 0 to 3 in parameter order.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTEqt As dsCALSAVOEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            ' Order 0.
            Me.DTSec = DTSec
            ' Order 1, the equity table type shared with AddEqt and GetEqtSecurityByStockCode.
            Me.DTEqt = DTEqt
            ' Order 2.
            Me.DTRpt = DTRpt
            ' Order 3.
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupEqtStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupEqtStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Boolean result at Order 0.
        ''' </summary>
        Public Sub New(ByVal DupEqtStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. assigns the field.
            Me.DupEqtStockSecurityWizardResult = DupEqtStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundPrefix As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundCode2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundPrefix2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundName2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetFundDesc2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEPFInvestmentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sWrapFee As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPPAAccountNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        ''' <summary>
        ''' All fourteen strings start as Nothing, and any left unset is sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fourteen parameters map one-to-one onto Orders 0 to 13. The target fields come in
        ''' two groups of four, code, prefix, name and desc, first unsuffixed and then with a 2
        ''' suffix. For example, v_sTargetFundPrefix2, the seventh argument, lands at Order 6.
        ''' </summary>
        Public Sub New(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String, ByVal v_sTargetFundCode2 As String, ByVal v_sTargetFundPrefix2 As String, ByVal v_sTargetFundName2 As String, ByVal v_sTargetFundDesc2 As String, ByVal v_sEPFInvestmentCode As String, ByVal v_sWrapFee As String, ByVal v_sFundType As String, ByVal v_sPPAAccountNo As String, ByVal v_sAgentCode As String)
            MyBase.New
            ' Order 0, the only source value.
            Me.v_sSourceFundCode = v_sSourceFundCode
            ' Orders 1 to 4 hold the first target group.
            Me.v_sTargetFundCode = v_sTargetFundCode
            ' Order 2.
            Me.v_sTargetFundPrefix = v_sTargetFundPrefix
            ' Order 3.
            Me.v_sTargetFundName = v_sTargetFundName
            ' Order 4, the last field of the unsuffixed group.
            Me.v_sTargetFundDesc = v_sTargetFundDesc
            ' Orders 5 to 8 repeat the same four fields with a 2 suffix.
            Me.v_sTargetFundCode2 = v_sTargetFundCode2
            ' Order 6.
            Me.v_sTargetFundPrefix2 = v_sTargetFundPrefix2
            ' Order 7.
            Me.v_sTargetFundName2 = v_sTargetFundName2
            ' Order 8, the end of the suffixed group.
            Me.v_sTargetFundDesc2 = v_sTargetFundDesc2
            ' Order 9; the fields after this point have no suffixed counterpart.
            Me.v_sEPFInvestmentCode = v_sEPFInvestmentCode
            ' v_sWrapFee is declared String, so any number is sent as text without parsing here.
            Me.v_sWrapFee = v_sWrapFee
            ' Order 11.
            Me.v_sFundType = v_sFundType
            ' Order 12.
            Me.v_sPPAAccountNo = v_sPPAAccountNo
            ' Order 13, the last body element.
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupFundResult As Boolean
        
        ''' <summary>
        ''' DupFundResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Boolean at Order 0 of DupFundResponse.
        ''' </summary>
        Public Sub New(ByVal DupFundResult As Boolean)
            MyBase.New
            ' Me. is needed because the field and the parameter share a name.
            Me.DupFundResult = DupFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupUTFStockSecurityWizard", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupUTFStockSecurityWizardRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTUTF As DsProUTFFo.aaUTFSecurityPdfDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable
        
        ''' <summary>
        ''' The four tables start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Orders 0 to 3 are DTSec, DTUTF, DTRpt and DTLimit. The shared security table comes
        ''' first, the reverse of AddUTFStockSecurityWizardRequest.
        ''' </summary>
        Public Sub New(ByVal DTSec As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTUTF As DsProUTFFo.aaUTFSecurityPdfDataTable, ByVal DTRpt As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As dsCALSAVOCompliance._Limit_StockAttributeDataTable)
            MyBase.New
            ' Order 0.
            Me.DTSec = DTSec
            ' Order 1, from DsProUTFFo.
            Me.DTUTF = DTUTF
            ' Order 2.
            Me.DTRpt = DTRpt
            ' Order 3.
            Me.DTLimit = DTLimit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupUTFStockSecurityWizardResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupUTFStockSecurityWizardResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DupUTFStockSecurityWizardResult As Boolean
        
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the Boolean result.
        ''' </summary>
        Public Sub New(ByVal DupUTFStockSecurityWizardResult As Boolean)
            MyBase.New
            ' Me. targets the field.
            Me.DupUTFStockSecurityWizardResult = DupUTFStockSecurityWizardResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaProSecurityPdfByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaProSecurityPdfByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_sStockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaProSecurityPdfByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaProSecurityPdfByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaProSecurityPdfByStockCodeResult As dsProProFo.aaProSecurityPdfDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing. A nil element in the reply also leaves it Nothing,
        ''' so callers should test it before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type matches AddProStockSecurityWizardRequest.DTPro, so a fetched table can
        ''' be sent back through that request.
        ''' </summary>
        Public Sub New(ByVal GetaaProSecurityPdfByStockCodeResult As dsProProFo.aaProSecurityPdfDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetaaProSecurityPdfByStockCodeResult = GetaaProSecurityPdfByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAddressByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter is named v_Code, although the wrapper name refers to a fund code.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAddressByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAddressByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing; test it before use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The address table type is the same one UpdateAddressRequest.v_DT takes.
        ''' </summary>
        Public Sub New(ByVal GetAddressByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAddressByFundCodeResult = GetAddressByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAddressByFundCodeAndPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_Code is at Order 0 and v_Principal at Order 1. This narrows
        ''' GetAddressByFundCodeRequest by one extra key.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            ' Order 0.
            Me.v_Code = v_Code
            ' Order 1.
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAddressByFundCodeAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAddressByFundCodeAndPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAddressByFundCodeAndPrincipalResult As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same address table type as GetAddressByFundCodeResponse.
        ''' </summary>
        Public Sub New(ByVal GetAddressByFundCodeAndPrincipalResult As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAddressByFundCodeAndPrincipalResult = GetAddressByFundCodeAndPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qMasterID As String
        
        ''' <summary>
        ''' qFundCode and qMasterID start as Nothing; dtAccDate starts as Date.MinValue, because a
        ''' Date cannot be Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Strings are at Orders 0 and 2, with the date between them at Order 1.
        ''' </summary>
        Public Sub New(ByVal qFundCode As String, ByVal dtAccDate As Date, ByVal qMasterID As String)
            MyBase.New
            ' Order 0.
            Me.qFundCode = qFundCode
            ' dtAccDate has no IsNullable setting. An unset date is still sent, as Date.MinValue,
            ' rather than being left out.
            Me.dtAccDate = dtAccDate
            ' Order 2, the last element.
            Me.qMasterID = qMasterID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAgentCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAgentCodeResult As String
        
        ''' <summary>
        ''' GetAgentCodeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is a single string rather than a table.
        ''' </summary>
        Public Sub New(ByVal GetAgentCodeResult As String)
            MyBase.New
            ' Me. is needed because the field and the parameter share a name.
            Me.GetAgentCodeResult = GetAgentCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFundList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllFundListRequest
        
        ''' <summary>
        ''' GetAllFundListRequest has no body members, so the request is the bare GetAllFundList
        ''' wrapper and this constructor is all a caller needs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFundListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllFundListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllFundListResult As dsCALSAVOTran.paaDORDAVIOFundCalsavoListDataTable
        
        ''' <summary>
        ''' The list table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type paaDORDAVIOFundCalsavoListDataTable is used only by this response in
        ''' this file.
        ''' </summary>
        Public Sub New(ByVal GetAllFundListResult As dsCALSAVOTran.paaDORDAVIOFundCalsavoListDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAllFundListResult = GetAllFundListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One code string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaByFundCodeResult As dsCALSAVOTran.aaAAAAMLAsdfDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Its aaAAAAMLAsdfDataTable type is the same one UpdateAmlaRequest.v_DT takes, so a table
        ''' read here can be sent back through that request.
        ''' </summary>
        Public Sub New(ByVal GetAmlaByFundCodeResult As dsCALSAVOTran.aaAAAAMLAsdfDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaByFundCodeResult = GetAmlaByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String)
            MyBase.New
            ' Stored as given.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaControlPersonByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The control-person table type matches UpdateAmlaControlPersonRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetAmlaControlPersonByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaControlPersonByPrincipalResult = GetAmlaControlPersonByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByPrincipalAndControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sPrincipal is at Order 0 and v_sControlPerson at Order 1, one key more than
        ''' GetAmlaControlPersonByPrincipalRequest.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            ' Order 0.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 1.
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaControlPersonByPrincipalAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaControlPersonByPrincipalAndControlPersonResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaControlPersonByPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same table type as the principal-only control-person lookup.
        ''' </summary>
        Public Sub New(ByVal GetAmlaControlPersonByPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAmlaControlPersonByPrincipalAndControlPersonResult = GetAmlaControlPersonByPrincipalAndControlPersonResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaInvestmentCriteriaByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaInvestmentCriteriaByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single fund code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaInvestmentCriteriaByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaInvestmentCriteriaByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaInvestmentCriteriaByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The investment criteria table type is shared with
        ''' GetAmlaInvestmentCriteriaCalsavoResponse and UpdateAmlaInvestmentCriteriaRequest.
        ''' </summary>
        Public Sub New(ByVal GetAmlaInvestmentCriteriaByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaInvestmentCriteriaByFundCodeResult = GetAmlaInvestmentCriteriaByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaInvestmentCriteriaCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaInvestmentCriteriaCalsavoRequest
        
        ''' <summary>
        ''' This request has no body members and so sends no filter value, unlike the by-fund-code
        ''' variant.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaInvestmentCriteriaCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaInvestmentCriteriaCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaInvestmentCriteriaCalsavoResult As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same table type as GetAmlaInvestmentCriteriaByFundCodeResult.
        ''' </summary>
        Public Sub New(ByVal GetAmlaInvestmentCriteriaCalsavoResult As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaInvestmentCriteriaCalsavoResult = GetAmlaInvestmentCriteriaCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One fund code string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The principal table type is shared with four other responses here and with
        ''' UpdateAmlaPrincipalRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetAmlaPrincipalByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaPrincipalByFundCodeResult = GetAmlaPrincipalByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByFundCodeAndPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_Code is at Order 0 and v_Principal at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_Principal As String)
            MyBase.New
            ' Order 0.
            Me.v_Code = v_Code
            ' Order 1.
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByFundCodeAndPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalByFundCodeAndPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same principal table type as the fund-code-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetAmlaPrincipalByFundCodeAndPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAmlaPrincipalByFundCodeAndPrincipalResult = GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' v_Principal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String)
            MyBase.New
            ' Stored as given.
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same principal table type as the other principal lookups.
        ''' </summary>
        Public Sub New(ByVal GetAmlaPrincipalByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaPrincipalByPrincipalResult = GetAmlaPrincipalByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalCalsavoRequest
        
        ''' <summary>
        ''' No body members, so the request sends no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaPrincipalCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaPrincipalCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaPrincipalCalsavoResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same principal table type as the filtered principal lookups above.
        ''' </summary>
        Public Sub New(ByVal GetAmlaPrincipalCalsavoResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaPrincipalCalsavoResult = GetAmlaPrincipalCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        ''' <summary>
        ''' v_Principal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String)
            MyBase.New
            ' Stored as given.
            Me.v_Principal = v_Principal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaRelatedPartiesByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The related-parties table type matches UpdateAmlaRelatedPartiesRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetAmlaRelatedPartiesByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaRelatedPartiesByPrincipalResult = GetAmlaRelatedPartiesByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipalRpType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalRpTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_RpType As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_Principal is at Order 0 and v_RpType at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String, ByVal v_RpType As String)
            MyBase.New
            ' Order 0.
            Me.v_Principal = v_Principal
            ' Order 1.
            Me.v_RpType = v_RpType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipalRpTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalRpTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaRelatedPartiesByPrincipalRpTypeResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same related-parties table type as the principal-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetAmlaRelatedPartiesByPrincipalRpTypeResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaRelatedPartiesByPrincipalRpTypeResult = GetAmlaRelatedPartiesByPrincipalRpTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipalRpTypeFullname", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Principal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_RpType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Fullname As String
        
        ''' <summary>
        ''' All three strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Principal, RpType and Fullname at Orders 0 to 2, the same three keys
        ''' DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest sends.
        ''' </summary>
        Public Sub New(ByVal v_Principal As String, ByVal v_RpType As String, ByVal v_Fullname As String)
            MyBase.New
            ' Order 0.
            Me.v_Principal = v_Principal
            ' Order 1.
            Me.v_RpType = v_RpType
            ' Order 2.
            Me.v_Fullname = v_Fullname
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same related-parties table type as the two shorter lookups.
        ''' </summary>
        Public Sub New(ByVal GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResult As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResult = GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single fund code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The tagging table type is the one UpdateAmlaTaggingRequest and both DeleteNUpdate
        ''' requests take.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaggingByFundCodeResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaTaggingByFundCodeResult = GetAmlaTaggingByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        ''' <summary>
        ''' All three strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_Code, v_sPrincipal and v_sControlPerson at Orders 0 to 2. The first parameter has no s
        ''' in its prefix, unlike the other two, and is used as written.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            ' Order 0.
            Me.v_Code = v_Code
            ' Order 1.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 2.
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tagging table type as the other tagging lookups.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult = GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundNPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundNPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_Code is at Order 0 and v_sPrincipal at Order 1, the first two keys of the three-key
        ''' tagging lookup.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_sPrincipal As String)
            MyBase.New
            ' Order 0.
            Me.v_Code = v_Code
            ' Order 1.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundNPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundNPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundNPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tagging table type.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaggingByFundNPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaTaggingByFundNPrincipalResult = GetAmlaTaggingByFundNPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundNRank", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundNRankRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iRank As Integer
        
        ''' <summary>
        ''' v_Code starts as Nothing and v_iRank starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A string at Order 0 and an Integer at Order 1. The Integer has no nil form, so a rank of
        ''' 0 is sent even when no rank was supplied.
        ''' </summary>
        Public Sub New(ByVal v_Code As String, ByVal v_iRank As Integer)
            MyBase.New
            ' Order 0.
            Me.v_Code = v_Code
            ' Order 1; 0 and an unset rank look the same.
            Me.v_iRank = v_iRank
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByFundNRankResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByFundNRankResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByFundNRankResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tagging table type as the other tagging lookups.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaggingByFundNRankResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAmlaTaggingByFundNRankResult = GetAmlaTaggingByFundNRankResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String)
            MyBase.New
            ' Stored as given.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaggingByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaggingByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaggingByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tagging table type, which can be passed on to
        ''' DeleteNUpdateAmlaTaggingByPrincipalRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaggingByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaTaggingByPrincipalResult = GetAmlaTaggingByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        ''' <summary>
        ''' v_sControlPerson starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single control-person string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sControlPerson As String)
            MyBase.New
            ' Stored as given.
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByControlPersonResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The tax payer table type matches UpdateAmlaTaxPayerRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaxPayerByControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetAmlaTaxPayerByControlPersonResult = GetAmlaTaxPayerByControlPersonResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String)
            MyBase.New
            ' Stored as given.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tax payer table type as the control-person lookup.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaxPayerByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetAmlaTaxPayerByPrincipalResult = GetAmlaTaxPayerByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByPrincipalAndControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByPrincipalAndControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sPrincipal is at Order 0 and v_sControlPerson at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String, ByVal v_sControlPerson As String)
            MyBase.New
            ' Order 0.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 1.
            Me.v_sControlPerson = v_sControlPerson
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmlaTaxPayerByPrincipalAndControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAmlaTaxPayerByPrincipalAndControlPersonResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAmlaTaxPayerByPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same tax payer table type as the single-key lookups.
        ''' </summary>
        Public Sub New(ByVal GetAmlaTaxPayerByPrincipalAndControlPersonResult As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetAmlaTaxPayerByPrincipalAndControlPersonResult = GetAmlaTaxPayerByPrincipalAndControlPersonResult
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
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is named StockCode with no prefix, the same as in the other
        ''' GetXSecurityByStockCode requests.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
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
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The bond table type is the one AddBnd and DupBnd take as DTBnd.
        ''' </summary>
        Public Sub New(ByVal GetBndSecurityByStockCodeResult As dsCALSAVOBond.aaBndSecurityPdfDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetBndSecurityByStockCodeResult = GetBndSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldByGroupIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBoAAAUPricingFieldByGroupIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAAUPricingFieldByGroupIDResult As dsClSetting.BoAAAUPricingFieldDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single body member comes from dsClSetting rather than the CALSAVO datasets the other
        ''' responses use.
        ''' </summary>
        Public Sub New(ByVal GetBoAAAUPricingFieldByGroupIDResult As dsClSetting.BoAAAUPricingFieldDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetBoAAAUPricingFieldByGroupIDResult = GetBoAAAUPricingFieldByGroupIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientFatcaDeclarationByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientFatcaDeclarationByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String)
            MyBase.New
            ' Stored as given.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientFatcaDeclarationByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientFatcaDeclarationByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientFatcaDeclarationByPrincipalResult As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The declaration table type matches UpdateClientFatcaDeclarationRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetClientFatcaDeclarationByPrincipalResult As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetClientFatcaDeclarationByPrincipalResult = GetClientFatcaDeclarationByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientFatcaDeclarationByPrincipalAndQuestionId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientFatcaDeclarationByPrincipalAndQuestionIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sQuestionId As Integer
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing and v_sQuestionId starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sQuestionId is declared Integer, so it has no nil form and is sent as 0 when unset.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String, ByVal v_sQuestionId As Integer)
            MyBase.New
            ' Order 0.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 1.
            Me.v_sQuestionId = v_sQuestionId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientFatcaDeclarationByPrincipalAndQuestionIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientFatcaDeclarationByPrincipalAndQuestionIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientFatcaDeclarationByPrincipalAndQuestionIdResult As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same declaration table type as the principal-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetClientFatcaDeclarationByPrincipalAndQuestionIdResult As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetClientFatcaDeclarationByPrincipalAndQuestionIdResult = GetClientFatcaDeclarationByPrincipalAndQuestionIdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientRiskProfileByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientRiskProfileByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' v_sPrincipal starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One principal string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String)
            MyBase.New
            ' Stored as given.
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientRiskProfileByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientRiskProfileByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientRiskProfileByPrincipalResult As dsCALSAVOTran.Client_RiskProfileDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The risk profile table type matches UpdateClientRiskProfileRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetClientRiskProfileByPrincipalResult As dsCALSAVOTran.Client_RiskProfileDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetClientRiskProfileByPrincipalResult = GetClientRiskProfileByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientRiskProfileByPrincipalAndQuestionId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientRiskProfileByPrincipalAndQuestionIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sQuestionId As Integer
        
        ''' <summary>
        ''' The principal starts as Nothing and the Integer question id as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same layout as the FATCA question lookup: a string at Order 0 and an Integer at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String, ByVal v_sQuestionId As Integer)
            MyBase.New
            ' Order 0.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 1; 0 is sent if no id was given.
            Me.v_sQuestionId = v_sQuestionId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientRiskProfileByPrincipalAndQuestionIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientRiskProfileByPrincipalAndQuestionIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientRiskProfileByPrincipalAndQuestionIdResult As dsCALSAVOTran.Client_RiskProfileDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same risk profile table type as the principal-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetClientRiskProfileByPrincipalAndQuestionIdResult As dsCALSAVOTran.Client_RiskProfileDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetClientRiskProfileByPrincipalAndQuestionIdResult = GetClientRiskProfileByPrincipalAndQuestionIdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetControlPersonByPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetControlPersonByPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Code As String
        
        ''' <summary>
        ''' v_Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is v_Code, although the wrapper name refers to a principal.
        ''' </summary>
        Public Sub New(ByVal v_Code As String)
            MyBase.New
            ' Stored as given.
            Me.v_Code = v_Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetControlPersonByPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetControlPersonByPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetControlPersonByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the AMLA principal table type, not the control-person table type that
        ''' GetAmlaControlPersonByPrincipalResponse returns.
        ''' </summary>
        Public Sub New(ByVal GetControlPersonByPrincipalResult As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetControlPersonByPrincipalResult = GetControlPersonByPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshSecurityByStockCodeResult As dsCALSAVOCash.aaCshSecurityPdfDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The cash table type matches the DTCsh fields of AddCsh and DupCsh.
        ''' </summary>
        Public Sub New(ByVal GetCshSecurityByStockCodeResult As dsCALSAVOCash.aaCshSecurityPdfDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetCshSecurityByStockCodeResult = GetCshSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDerSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDerSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDerSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDerSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDerSecurityByStockCodeResult As dsCALSAVODer.aaDerSecurityPdfDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The derivative table type matches DTDer in AddDer and DupDer.
        ''' </summary>
        Public Sub New(ByVal GetDerSecurityByStockCodeResult As dsCALSAVODer.aaDerSecurityPdfDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetDerSecurityByStockCodeResult = GetDerSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecurityByStockCodeResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The equity table type matches DTEqt in AddEqt and DupEqt.
        ''' </summary>
        Public Sub New(ByVal GetEqtSecurityByStockCodeResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetEqtSecurityByStockCodeResult = GetEqtSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFATCADeclarationById", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFATCADeclarationByIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sQuestionId As Integer
        
        ''' <summary>
        ''' v_sQuestionId starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only body member is an Integer, so this request never carries a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sQuestionId As Integer)
            MyBase.New
            ' Stored as given; negative values are not rejected.
            Me.v_sQuestionId = v_sQuestionId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFATCADeclarationByIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFATCADeclarationByIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFATCADeclarationByIdResult As dsCALSAVOTran.FatcaDeclarationQuestionDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The question table type is shared with GetFATCADeclarationByTypeResponse.
        ''' </summary>
        Public Sub New(ByVal GetFATCADeclarationByIdResult As dsCALSAVOTran.FatcaDeclarationQuestionDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFATCADeclarationByIdResult = GetFATCADeclarationByIdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFATCADeclarationByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFATCADeclarationByTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' v_sType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single type string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sType As String)
            MyBase.New
            ' Stored as given.
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFATCADeclarationByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFATCADeclarationByTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFATCADeclarationByTypeResult As dsCALSAVOTran.FatcaDeclarationQuestionDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same question table type as the by-id lookup.
        ''' </summary>
        Public Sub New(ByVal GetFATCADeclarationByTypeResult As dsCALSAVOTran.FatcaDeclarationQuestionDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetFATCADeclarationByTypeResult = GetFATCADeclarationByTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Code As String
        
        ''' <summary>
        ''' Code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is named Code with no prefix.
        ''' </summary>
        Public Sub New(ByVal Code As String)
            MyBase.New
            ' Stored as given.
            Me.Code = Code
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByCodeResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund table type is the one UpdateFundRequest takes, so a table read here can be
        ''' edited and sent back.
        ''' </summary>
        Public Sub New(ByVal GetFundByCodeResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundByCodeResult = GetFundByCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByFundGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        ''' <summary>
        ''' v_strFundGrpCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single group code at Order 0; this field uses a v_str prefix.
        ''' </summary>
        Public Sub New(ByVal v_strFundGrpCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_strFundGrpCode = v_strFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByFundGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByFundGroupResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the group-assignment table type, the same one UpdateFundGroupRequest.v_DT takes.
        ''' </summary>
        Public Sub New(ByVal GetFundByFundGroupResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetFundByFundGroupResult = GetFundByFundGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundPrefix", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByFundPrefixRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundPrefix As String
        
        ''' <summary>
        ''' FundPrefix starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One prefix string at Order 0.
        ''' </summary>
        Public Sub New(ByVal FundPrefix As String)
            MyBase.New
            ' Stored as given.
            Me.FundPrefix = FundPrefix
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByFundPrefixResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByFundPrefixResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByFundPrefixResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same fund table type as GetFundByCodeResponse.
        ''' </summary>
        Public Sub New(ByVal GetFundByFundPrefixResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetFundByFundPrefixResult = GetFundByFundPrefixResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByShadowFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByShadowFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iShadowFlag As Integer
        
        ''' <summary>
        ''' iShadowFlag starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An Integer with no nil form, so 0 is sent when the flag was never set.
        ''' </summary>
        Public Sub New(ByVal iShadowFlag As Integer)
            MyBase.New
            ' Stored as given; no range is enforced.
            Me.iShadowFlag = iShadowFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundByShadowFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundByShadowFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundByShadowFlagResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same fund table type as GetFundByCodeResponse.
        ''' </summary>
        Public Sub New(ByVal GetFundByShadowFlagResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundByShadowFlagResult = GetFundByShadowFlagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCompanyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundCompanyByCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundCode As String
        
        ''' <summary>
        ''' qFundCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One fund code at Order 0.
        ''' </summary>
        Public Sub New(ByVal qFundCode As String)
            MyBase.New
            ' Stored as given.
            Me.qFundCode = qFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCompanyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundCompanyByCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundCompanyByCodeResult As String
        
        ''' <summary>
        ''' GetFundCompanyByCodeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is a single string rather than a table.
        ''' </summary>
        Public Sub New(ByVal GetFundCompanyByCodeResult As String)
            MyBase.New
            ' Me. targets the field.
            Me.GetFundCompanyByCodeResult = GetFundCompanyByCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundExtByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundExtByCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundCode As String
        
        ''' <summary>
        ''' qFundCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One fund code at Order 0, the same field name GetFundCompanyByCodeRequest uses.
        ''' </summary>
        Public Sub New(ByVal qFundCode As String)
            MyBase.New
            ' Stored as given.
            Me.qFundCode = qFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundExtByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundExtByCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundExtByCodeResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The extension table type matches UpdateFundExtRequest.DT.
        ''' </summary>
        Public Sub New(ByVal GetFundExtByCodeResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundExtByCodeResult = GetFundExtByCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupRequest
        
        ''' <summary>
        ''' No body members, so the request carries no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund group table type is shared with the two filtered group lookups and with
        ''' UpdateaaDORDAVIOFundGrpCalsavoRequest.
        ''' </summary>
        Public Sub New(ByVal GetFundGroupResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetFundGroupResult = GetFundGroupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByDARUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupByDARUserIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUserID As String
        
        ''' <summary>
        ''' v_sUserID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One user id string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sUserID As String)
            MyBase.New
            ' Stored as given.
            Me.v_sUserID = v_sUserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByDARUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupByDARUserIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupByDARUserIDResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same fund group table type as GetFundGroupResponse.
        ''' </summary>
        Public Sub New(ByVal GetFundGroupByDARUserIDResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetFundGroupByDARUserIDResult = GetFundGroupByDARUserIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByFundGrpType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupByFundGrpTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpType As String
        
        ''' <summary>
        ''' v_sFundGrpType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One group type string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpType As String)
            MyBase.New
            ' Stored as given.
            Me.v_sFundGrpType = v_sFundGrpType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupByFundGrpTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupByFundGrpTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupByFundGrpTypeResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same fund group table type.
        ''' </summary>
        Public Sub New(ByVal GetFundGroupByFundGrpTypeResult As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundGroupByFundGrpTypeResult = GetFundGroupByFundGrpTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTop As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sFundGrp is at Order 0 and v_sTop at Order 1. v_sTop is a String, so any count is sent
        ''' as text.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sTop As String)
            MyBase.New
            ' Order 0.
            Me.v_sFundGrp = v_sFundGrp
            ' Order 1; not parsed or checked here.
            Me.v_sTop = v_sTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGroupLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGroupLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGroupLookUpResult As dsCALSAVOTran.paaDORDAVIOFundGrpCalsavoLookUpDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a lookup table type that differs from the plain fund group table.
        ''' </summary>
        Public Sub New(ByVal GetFundGroupLookUpResult As dsCALSAVOTran.paaDORDAVIOFundGrpCalsavoLookUpDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetFundGroupLookUpResult = GetFundGroupLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListByPrincipalNType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundListByPrincipalNTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccType As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sPrincipal is at Order 0 and v_sAccType at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sPrincipal As String, ByVal v_sAccType As String)
            MyBase.New
            ' Order 0.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 1.
            Me.v_sAccType = v_sAccType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListByPrincipalNTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundListByPrincipalNTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundListByPrincipalNTypeResult As dsCALSAVOTran.spGetFundListByPrincipalNTypeDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type spGetFundListByPrincipalNTypeDataTable is used only by this response.
        ''' </summary>
        Public Sub New(ByVal GetFundListByPrincipalNTypeResult As dsCALSAVOTran.spGetFundListByPrincipalNTypeDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetFundListByPrincipalNTypeResult = GetFundListByPrincipalNTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundListLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_bAllActive As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bFundCycle As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iUTFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iFundCycle As Integer
        
        ''' <summary>
        ''' Both Booleans start as False and both Integers as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two Booleans at Orders 0 and 1, then two Integers at Orders 2 and 3. All four are value
        ''' types with no nil form, so every element is sent whether or not it was set.
        ''' </summary>
        Public Sub New(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer)
            MyBase.New
            ' Order 0.
            Me.v_bAllActive = v_bAllActive
            ' Order 1; a Boolean that sits next to the Integer v_iFundCycle at Order 3.
            Me.v_bFundCycle = v_bFundCycle
            ' Order 2.
            Me.v_iUTFlag = v_iUTFlag
            ' Order 3.
            Me.v_iFundCycle = v_iFundCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundListLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundListLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundListLookUpResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoLookUpDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The type aaDORDAVIOFundCalsavoLookUpDataTable has no p prefix, so it differs from the
        ''' paaDORDAVIOFundCalsavoLookUpDataTable that GetFundLookUpResponse returns.
        ''' </summary>
        Public Sub New(ByVal GetFundListLookUpResult As dsCALSAVOTran.aaDORDAVIOFundCalsavoLookUpDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundListLookUpResult = GetFundListLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sFundCode is at Order 0 and v_sSelectTop at Order 1; the second is a String, not a
        ''' number.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' Order 0.
            Me.v_sFundCode = v_sFundCode
            ' Order 1.
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLookUpResult As dsCALSAVOTran.paaDORDAVIOFundCalsavoLookUpDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the p-prefixed lookup table, not the type GetFundListLookUpResponse returns.
        ''' </summary>
        Public Sub New(ByVal GetFundLookUpResult As dsCALSAVOTran.paaDORDAVIOFundCalsavoLookUpDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetFundLookUpResult = GetFundLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GrpCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same FundCode and GrpCode pair as the add and delete requests for report groups.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal GrpCode As String)
            MyBase.New
            ' Order 0.
            Me.FundCode = FundCode
            ' Order 1.
            Me.GrpCode = GrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundRptGrpResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The group-assignment table type is shared with GetFundByFundGroupResponse and
        ''' UpdateFundGroupRequest.
        ''' </summary>
        Public Sub New(ByVal GetFundRptGrpResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetFundRptGrpResult = GetFundRptGrpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        ''' <summary>
        ''' FundCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only FundCode, with no group code, unlike GetFundRptGrpRequest.
        ''' </summary>
        Public Sub New(ByVal FundCode As String)
            MyBase.New
            ' Stored as given.
            Me.FundCode = FundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundRptGrpByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundRptGrpByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundRptGrpByFundCodeResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same group-assignment table type.
        ''' </summary>
        Public Sub New(ByVal GetFundRptGrpByFundCodeResult As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetFundRptGrpByFundCodeResult = GetFundRptGrpByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTypeRequest
        
        ''' <summary>
        ''' No body members, so the request sends no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundTypeResult As dsCALSAVOTran.aaDORDAVIOFundTypeCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund type table type appears only in this response.
        ''' </summary>
        Public Sub New(ByVal GetFundTypeResult As dsCALSAVOTran.aaDORDAVIOFundTypeCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetFundTypeResult = GetFundTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_sFundCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One fund code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetImpRatioByFundResult As dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ratio table comes from dsCALSAVOEquity, while UpdImpRatioRequest sends the same kind
        ''' of data as separate scalar values.
        ''' </summary>
        Public Sub New(ByVal GetImpRatioByFundResult As dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetImpRatioByFundResult = GetImpRatioByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund and stock pair in the same order as DeleteImpRatioRequest and the first two
        ''' fields of UpdImpRatioRequest.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' Order 0.
            Me.v_sFundCode = v_sFundCode
            ' Order 1.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImpRatioByFundStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetImpRatioByFundStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetImpRatioByFundStockResult As dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same ratio table type as the fund-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetImpRatioByFundStockResult As dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetImpRatioByFundStockResult = GetImpRatioByFundStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelSummary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetModelSummaryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sModelCode As String
        
        ''' <summary>
        ''' v_sModelCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One model code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sModelCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sModelCode = v_sModelCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelSummaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetModelSummaryResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetModelSummaryResult As dsCALSAVOTran.ModelSummaryDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ModelSummaryDataTable type appears only in this response.
        ''' </summary>
        Public Sub New(ByVal GetModelSummaryResult As dsCALSAVOTran.ModelSummaryDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetModelSummaryResult = GetModelSummaryResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetProductTypeByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetProductTypeByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetProductTypeByStockCodeResult As String
        
        ''' <summary>
        ''' GetProductTypeByStockCodeResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single string result. Its value can be passed as v_sProductType to
        ''' GetSecurityLookUpByProductTypeRequest or GetValuationMethodRequest, or as ProductType to
        ''' GetSecuritysByProductTypeRequest.
        ''' </summary>
        Public Sub New(ByVal GetProductTypeByStockCodeResult As String)
            MyBase.New
            ' Me. assigns the field.
            Me.GetProductTypeByStockCodeResult = GetProductTypeByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileByTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' v_sType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One type string at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sType As String)
            MyBase.New
            ' Stored as given.
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileByTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRiskProfileByTypeResult As dsCALSAVOTran.RiskProfileQuestionDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' RiskProfileQuestionDataTable differs from the RiskProfileQuestion_SelectionDataTable
        ''' that the question-id lookups return.
        ''' </summary>
        Public Sub New(ByVal GetRiskProfileByTypeResult As dsCALSAVOTran.RiskProfileQuestionDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetRiskProfileByTypeResult = GetRiskProfileByTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileQuestionByQuestionId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileQuestionByQuestionIdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sQuestionId As Integer
        
        ''' <summary>
        ''' v_sQuestionId starts as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single Integer body member with no nil form.
        ''' </summary>
        Public Sub New(ByVal v_sQuestionId As Integer)
            MyBase.New
            ' Stored as given.
            Me.v_sQuestionId = v_sQuestionId
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileQuestionByQuestionIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileQuestionByQuestionIdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRiskProfileQuestionByQuestionIdResult As dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The selection table type is shared with the lookup that also filters by selection
        ''' description.
        ''' </summary>
        Public Sub New(ByVal GetRiskProfileQuestionByQuestionIdResult As dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetRiskProfileQuestionByQuestionIdResult = GetRiskProfileQuestionByQuestionIdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileQuestionByQuestionIdAndSelectionDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileQuestionByQuestionIdAndSelectionDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sQuestionId As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectionDesc As String
        
        ''' <summary>
        ''' The question id starts as 0 and the description as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An Integer at Order 0 and a string at Order 1, the reverse of the
        ''' principal-and-question-id requests, which put the string first.
        ''' </summary>
        Public Sub New(ByVal v_sQuestionId As Integer, ByVal v_sSelectionDesc As String)
            MyBase.New
            ' Order 0.
            Me.v_sQuestionId = v_sQuestionId
            ' Order 1.
            Me.v_sSelectionDesc = v_sSelectionDesc
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRiskProfileQuestionByQuestionIdAndSelectionDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRiskProfileQuestionByQuestionIdAndSelectionDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRiskProfileQuestionByQuestionIdAndSelectionDescResult As dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same selection table type as the id-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetRiskProfileQuestionByQuestionIdAndSelectionDescResult As dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetRiskProfileQuestionByQuestionIdAndSelectionDescResult = GetRiskProfileQuestionByQuestionIdAndSelectionDescResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByInactive99", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityByInactive99Request
        
        ''' <summary>
        ''' No body members, so the request carries no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByInactive99Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityByInactive99Response
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityByInactive99Result As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared security table type used by the wizard requests' DTSec.
        ''' </summary>
        Public Sub New(ByVal GetSecurityByInactive99Result As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetSecurityByInactive99Result = GetSecurityByInactive99Result
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            ' Stored as given.
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityByStockCodeResult As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same security table type as DTSec and AddGeneralSecurityRequest.DT, so a fetched table
        ''' can be passed to those requests.
        ''' </summary>
        Public Sub New(ByVal GetSecurityByStockCodeResult As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetSecurityByStockCodeResult = GetSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTop As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_strStockCode is at Order 0 and v_strTop at Order 1; both use the v_str prefix and both
        ''' are strings.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String, ByVal v_strTop As String)
            MyBase.New
            ' Order 0.
            Me.v_strStockCode = v_strStockCode
            ' Order 1; sent as text and not parsed.
            Me.v_strTop = v_strTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityLookUpResult As dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The security lookup table type is shared with GetSecurityLookUpByProductTypeResponse.
        ''' </summary>
        Public Sub New(ByVal GetSecurityLookUpResult As dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetSecurityLookUpResult = GetSecurityLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpByProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' All three strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock code, product type and select-top at Orders 0 to 2. This extends
        ''' GetSecurityLookUpRequest with a product type in the middle position.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' Order 0.
            Me.v_sStockCode = v_sStockCode
            ' Order 1.
            Me.v_sProductType = v_sProductType
            ' Order 2.
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecurityLookUpByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecurityLookUpByProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecurityLookUpByProductTypeResult As dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same lookup table type as GetSecurityLookUpResponse.
        ''' </summary>
        Public Sub New(ByVal GetSecurityLookUpByProductTypeResult As dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetSecurityLookUpByProductTypeResult = GetSecurityLookUpByProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecuritysByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecuritysByProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        ''' <summary>
        ''' ProductType starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One product type string at Order 0.
        ''' </summary>
        Public Sub New(ByVal ProductType As String)
            MyBase.New
            ' Stored as given.
            Me.ProductType = ProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSecuritysByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSecuritysByProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSecuritysByProductTypeResult As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the full security table type, not the lookup table type.
        ''' </summary>
        Public Sub New(ByVal GetSecuritysByProductTypeResult As dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetSecuritysByProductTypeResult = GetSecuritysByProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyByCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyByCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        ''' <summary>
        ''' v_sStrategyCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One strategy code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sStrategyCode = v_sStrategyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyByCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyByCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyByCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The strategy table type is shared with GetStrategyCalsavoResponse and
        ''' UpdateStrategyRequest.v_DT.
        ''' </summary>
        Public Sub New(ByVal GetStrategyByCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetStrategyByCodeResult = GetStrategyByCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyCalsavoRequest
        
        ''' <summary>
        ''' No body members, so the request sends no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyCalsavoResult As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same strategy table type as GetStrategyByCodeResponse.
        ''' </summary>
        Public Sub New(ByVal GetStrategyCalsavoResult As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetStrategyCalsavoResult = GetStrategyCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyPercentageRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Strategy code at Order 0 and stock code at Order 1, the same pair
        ''' GetStrategyStockByStrategyCodeStockCodeRequest sends.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' Order 0.
            Me.v_sStrategyCode = v_sStrategyCode
            ' Order 1.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyPercentageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyPercentageResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStrategyPercentageResult As Double
        
        ''' <summary>
        ''' GetStrategyPercentageResult starts as 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A Double result with no nil form, so a missing value cannot be told apart from 0.0.
        ''' </summary>
        Public Sub New(ByVal GetStrategyPercentageResult As Double)
            MyBase.New
            ' Me. assigns the field.
            Me.GetStrategyPercentageResult = GetStrategyPercentageResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        ''' <summary>
        ''' v_sStrategyCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One strategy code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sStrategyCode = v_sStrategyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The strategy-stock table type matches UpdateStrategyStockCalsavoRequest.DT.
        ''' </summary>
        Public Sub New(ByVal GetStrategyStockByStrategyCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetStrategyStockByStrategyCodeResult = GetStrategyStockByStrategyCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Strategy code at Order 0 and exchange at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sExchange As String)
            MyBase.New
            ' Order 0.
            Me.v_sStrategyCode = v_sStrategyCode
            ' Order 1.
            Me.v_sExchange = v_sExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeExchangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeExchangeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns its own table type,
        ''' aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable, not the plain
        ''' strategy-stock table, so it cannot be passed directly to
        ''' UpdateStrategyStockCalsavoRequest.
        ''' </summary>
        Public Sub New(ByVal GetStrategyStockByStrategyCodeExchangeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetStrategyStockByStrategyCodeExchangeResult = GetStrategyStockByStrategyCodeExchangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStrategyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Both codes start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Strategy code at Order 0 and stock code at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String)
            MyBase.New
            ' Order 0.
            Me.v_sStrategyCode = v_sStrategyCode
            ' Order 1.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockByStrategyCodeStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockByStrategyCodeStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockByStrategyCodeStockCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same strategy-stock table type as the code-only lookup.
        ''' </summary>
        Public Sub New(ByVal GetStrategyStockByStrategyCodeStockCodeResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetStrategyStockByStrategyCodeStockCodeResult = GetStrategyStockByStrategyCodeStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockCalsavoRequest
        
        ''' <summary>
        ''' No body members, so the request sends no filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStrategyStockCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStrategyStockCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStrategyStockCalsavoResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same strategy-stock table type as the filtered lookups.
        ''' </summary>
        Public Sub New(ByVal GetStrategyStockCalsavoResult As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetStrategyStockCalsavoResult = GetStrategyStockCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxPayerByClientCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTaxPayerByClientCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ClientCode As String
        
        ''' <summary>
        ''' v_ClientCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One client code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_ClientCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_ClientCode = v_ClientCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxPayerByClientCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTaxPayerByClientCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTaxPayerByClientCodeResult As dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The tax payer table type matches UpdateTaxPayerRequest.v_DT, and differs from the AMLA
        ''' tax payer table.
        ''' </summary>
        Public Sub New(ByVal GetTaxPayerByClientCodeResult As dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetTaxPayerByClientCodeResult = GetTaxPayerByClientCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOFundCALSAVO", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOFundCALSAVORequest
        
        ''' <summary>
        ''' No body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOFundCALSAVOResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOFundCALSAVOResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaDORDAVIOFundCALSAVOResult As dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table type tbl_aaDORDAVIOFundCALSAVOAllDataTable is shared with the by-fund-code
        ''' variant only.
        ''' </summary>
        Public Sub New(ByVal GetTbl_aaDORDAVIOFundCALSAVOResult As dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetTbl_aaDORDAVIOFundCALSAVOResult = GetTbl_aaDORDAVIOFundCALSAVOResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOFundCALSAVOByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOFundCALSAVOByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_sFundCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One fund code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResult As dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same table type as the unfiltered variant.
        ''' </summary>
        Public Sub New(ByVal GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResult As dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable)
            MyBase.New
            ' Me. targets the field.
            Me.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResult = GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOSecurityCALSAVO", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOSecurityCALSAVORequest
        
        ''' <summary>
        ''' No body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOSecurityCALSAVOResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOSecurityCALSAVOResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaDORDAVIOSecurityCALSAVOResult As dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
        
        ''' <summary>
        ''' Defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' tbl_aaDORDAVIOSecurityCALSAVOAllDataTable is a different type from the
        ''' aaDORDAVIOSecurityCalsavoDataTable used by DTSec.
        ''' </summary>
        Public Sub New(ByVal GetTbl_aaDORDAVIOSecurityCALSAVOResult As dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable)
            MyBase.New
            ' Me. assigns the field.
            Me.GetTbl_aaDORDAVIOSecurityCALSAVOResult = GetTbl_aaDORDAVIOSecurityCALSAVOResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_sStockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One stock code at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            ' Stored as given.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResult As dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same table type as the unfiltered variant.
        ''' </summary>
        Public Sub New(ByVal GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResult As dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable)
            MyBase.New
            ' Me. is required because the names match.
            Me.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResult = GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethod", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationMethodRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecurityType As String
        
        ''' <summary>
        ''' Both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Product type at Order 0 and security type at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sSecurityType As String)
            MyBase.New
            ' Order 0.
            Me.v_sProductType = v_sProductType
            ' Order 1.
            Me.v_sSecurityType = v_sSecurityType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationMethodResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationMethodResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetValuationMethodResult As String
        
        ''' <summary>
        ''' GetValuationMethodResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single string result.
        ''' </summary>
        Public Sub New(ByVal GetValuationMethodResult As String)
            MyBase.New
            ' Me. targets the field.
            Me.GetValuationMethodResult = GetValuationMethodResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOFundGrpCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOFundGrpCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing and is sent as nil if left that way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the fund group table type that GetFundGroupResponse returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable)
            MyBase.New
            ' The table object is stored as given; this constructor makes no copy.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOFundGrpCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOFundGrpCalsavoResponse
        
        ''' <summary>
        ''' The response declares no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAddress", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAddressRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the address table type returned by GetAddressByFundCodeResponse and
        ''' GetAddressByFundCodeAndPrincipalResponse.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAddressResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAddressResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmla", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaAAAAMLAsdfDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the aaAAAAMLAsdfDataTable type returned by GetAmlaByFundCodeResponse.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaAAAAMLAsdfDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the control-person table type returned by both control-person lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaControlPersonResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaInvestmentCriteria", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaInvestmentCriteriaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the investment criteria table type returned by both criteria lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaInvestmentCriteriaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaInvestmentCriteriaResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the AMLA principal table type, which five responses in this file return, including
        ''' GetControlPersonByPrincipalResponse.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaPrincipalResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaRelatedParties", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaRelatedPartiesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the related-parties table type returned by the three related-parties lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaRelatedPartiesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaRelatedPartiesResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTagging", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaggingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the tagging table type, the same one both DeleteNUpdate requests send with an
        ''' extra key.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaggingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaggingResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaggingByFundNPrincipalNControlPerson", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaggingByFundNPrincipalNControlPersonRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sControlPerson As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_Rank As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_Beneficial As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRelationship As String
        
        ''' <summary>
        ''' The four strings start as Nothing and the two Integers as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three key strings at Orders 0 to 2, two Integers at Orders 3 and 4, then v_sRelationship
        ''' at Order 5. For example, the fifth argument, v_Beneficial, lands at Order 4.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String, ByVal v_Rank As Integer, ByVal v_Beneficial As Integer, ByVal v_sRelationship As String)
            MyBase.New
            ' Order 0.
            Me.v_sFundCode = v_sFundCode
            ' Order 1.
            Me.v_sPrincipal = v_sPrincipal
            ' Order 2.
            Me.v_sControlPerson = v_sControlPerson
            ' v_Rank is an Integer with no nil form, so it is sent as 0 when unset. The rank
            ' lookup names its field v_iRank.
            Me.v_Rank = v_Rank
            ' v_Beneficial is also an Integer and is sent even when left at 0.
            Me.v_Beneficial = v_Beneficial
            ' Order 5, the only string after the two Integers; Nothing is sent as nil.
            Me.v_sRelationship = v_sRelationship
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaggingByFundNPrincipalNControlPersonResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaggingByFundNPrincipalNControlPersonResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaxPayer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaxPayerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the AMLA tax payer table type returned by the three tax payer lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAmlaTaxPayerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAmlaTaxPayerResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateClientFatcaDeclaration", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateClientFatcaDeclarationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the client declaration table type returned by both GetClientFatcaDeclaration
        ''' lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateClientFatcaDeclarationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateClientFatcaDeclarationResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateClientRiskProfile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateClientRiskProfileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.Client_RiskProfileDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the client risk profile table type returned by both GetClientRiskProfile lookups.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.Client_RiskProfileDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateClientRiskProfileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateClientRiskProfileResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DT uses the fund table type returned by GetFundByCode, GetFundByFundPrefix and
        ''' GetFundByShadowFlag.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundExt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundExtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the extension table type returned by GetFundExtByCodeResponse.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable)
            MyBase.New
            ' Stored as given.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundExtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundExtResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundGroup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundGroupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the group-assignment table type, not the fund group table that
        ''' UpdateaaDORDAVIOFundGrpCalsavoRequest takes.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundGroupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundGroupResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStrategyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the strategy table type returned by GetStrategyByCode and GetStrategyCalsavo.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStrategyResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyStockCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStrategyStockCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the strategy-stock table type, but not the exchange-specific table returned by
        ''' GetStrategyStockByStrategyCodeExchangeResponse.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable)
            MyBase.New
            ' Stored by reference.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStrategyStockCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStrategyStockCalsavoResponse
        
        ''' <summary>
        ''' The response has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTaxPayer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateTaxPayerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the tax payer table type returned by GetTaxPayerByClientCodeResponse.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable)
            MyBase.New
            ' Stored as given.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTaxPayerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateTaxPayerResponse
        
        ''' <summary>
        ''' An empty response wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdImpRatioRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dImpRatio As Double
        
        ''' <summary>
        ''' Both codes start as Nothing and v_dImpRatio as 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund and stock pair at Orders 0 and 1, the same as the ratio lookup and delete, then
        ''' a Double ratio at Order 2.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double)
            MyBase.New
            ' Order 0.
            Me.v_sFundCode = v_sFundCode
            ' Order 1.
            Me.v_sStockCode = v_sStockCode
            ' A Double with no nil form, so a ratio left unset is sent as 0.0.
            Me.v_dImpRatio = v_dImpRatio
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdImpRatioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdImpRatioResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdImpRatioResult As Boolean
        
        ''' <summary>
        ''' UpdImpRatioResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike the other update responses, this one carries a Boolean result at Order 0.
        ''' </summary>
        Public Sub New(ByVal UpdImpRatioResult As Boolean)
            MyBase.New
            ' Me. assigns the field rather than the parameter of the same name.
            Me.UpdImpRatioResult = UpdImpRatioResult
        End Sub
    End Class
    
End Namespace
