' Defines the SOAP message contracts a WCF client uses for two operations on the RS_UnitPricing
' service, TransferGridViewTable and RollEQTCorpEvt. Each operation has a request class and a
' response class. WCF wraps each class's body members in an element named by WrapperName under the
' tempuri.org namespace, then serializes those members in ascending Order. The request classes
' carry the inputs. TransferGridViewTableResponse carries an Integer result plus s_ErrMsg, which
' travels in both directions, while RollEQTCorpEvtResponse carries nothing back. Every class is
' Partial, so members added in another file join the same contract type.
Option Strict On
Option Explicit On


Namespace RS_UnitPricing
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferGridViewTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class TransferGridViewTableRequest
        
        ''' <summary>
        ''' Body members are written and read by their Order value, not their position in the file.
        ''' dtGridView goes first at Order 0 and s_ErrMsg last at Order 20, so renumbering any
        ''' member changes the wire layout the service expects. IsNullable:=true makes a Nothing
        ''' reference go out as an explicit nil element instead of being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtGridView As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Value-type members such as Date, Double and Integer have no IsNullable setting and are
        ''' always serialized. One left unassigned goes out as its default: Date.MinValue, 0 or 0.0.
        ''' The service cannot tell "not supplied" apart from that default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtSettlementDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_dTranPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public v_dExercisePrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_iTBasis As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_dReinvestPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dtReinvestDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public v_iByGrossProceed As Integer
        
        ''' <summary>
        ''' s_ErrMsg is sent in the request and is also a member of TransferGridViewTableResponse,
        ''' so the caller supplies a value and receives whatever the service returns in the reply's
        ''' field of the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_ErrMsg As String
        
        ''' <summary>
        ''' The parameterless constructor leaves reference members as Nothing and value members at
        ''' their defaults, and the serializer relies on it to build an instance before filling
        ''' fields from the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are assigned positionally in the same sequence as the Order values. Many are
        ''' adjacent Strings, for example v_sEntStockCode, v_sEntStockName and v_sEntStockDesc, so
        ''' swapped arguments compile silently and send values under the wrong element names. The
        ''' same applies to the Date pairs and the Double pairs.
        ''' </summary>
        Public Sub New(ByVal dtGridView As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dtMaturityDate As Date, ByVal v_iTBasis As Integer, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_sEvtID As String, ByVal v_iByGrossProceed As Integer, ByVal s_ErrMsg As String)
            MyBase.New
            Me.dtGridView = dtGridView
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtSettlementDate = v_dtSettlementDate
            Me.v_dTranPrice = v_dTranPrice
            Me.v_sRemarks = v_sRemarks
            Me.v_sDealerKeyInBy = v_sDealerKeyInBy
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sEntStockCode = v_sEntStockCode
            Me.v_sEntStockName = v_sEntStockName
            Me.v_sEntStockDesc = v_sEntStockDesc
            Me.v_dExercisePrice = v_dExercisePrice
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_iTBasis = v_iTBasis
            Me.v_dReinvestPrice = v_dReinvestPrice
            Me.v_dtReinvestDate = v_dtReinvestDate
            Me.v_sSettleCurr = v_sSettleCurr
            Me.v_sEvtID = v_sEvtID
            Me.v_iByGrossProceed = v_iByGrossProceed
            Me.s_ErrMsg = s_ErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferGridViewTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class TransferGridViewTableResponse
        
        ''' <summary>
        ''' TransferGridViewTableResult is read from the first element inside the
        ''' TransferGridViewTableResponse wrapper. Its meaning is defined by the service, and this
        ''' class only carries it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public TransferGridViewTableResult As Integer
        
        ''' <summary>
        ''' This is the returned copy of s_ErrMsg, separate from the request's field. A caller that
        ''' wants the service's message must read it here, because the request instance is not
        ''' updated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_ErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the member Order, result first and then s_ErrMsg, matching how the
        ''' response body is laid out.
        ''' </summary>
        Public Sub New(ByVal TransferGridViewTableResult As Integer, ByVal s_ErrMsg As String)
            MyBase.New
            Me.TransferGridViewTableResult = TransferGridViewTableResult
            Me.s_ErrMsg = s_ErrMsg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollEQTCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RollEQTCorpEvtRequest
        
        ''' <summary>
        ''' The RollEQTCorpEvt request has eight body members in Order 0 to 7. The String members
        ''' are nillable, and the two Date or Boolean members plus v_dtAccDate are always sent,
        ''' defaulting to Date.MinValue or False when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDecID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockCode As String
        
        ''' <summary>
        ''' v_bManAccDate and v_bManualCal are plain Booleans with no nil form, so an instance built
        ''' with the parameterless constructor sends False for both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_bManAccDate As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_bManualCal As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors Order 0 to 7. The four adjacent Strings v_sFundCode,
        ''' v_sStockCode and v_sEntStockCode, along with v_sTrnCode, can be transposed without a
        ''' compile error, and the two trailing Booleans can likewise be swapped unnoticed.
        ''' </summary>
        Public Sub New(ByVal v_sEvtDecID As String, ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String, ByVal v_bManAccDate As Boolean, ByVal v_bManualCal As Boolean)
            MyBase.New
            Me.v_sEvtDecID = v_sEvtDecID
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sEntStockCode = v_sEntStockCode
            Me.v_bManAccDate = v_bManAccDate
            Me.v_bManualCal = v_bManualCal
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollEQTCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RollEQTCorpEvtResponse
        
        ''' <summary>
        ''' RollEQTCorpEvtResponse declares no body members, so the reply is only the empty
        ''' RollEQTCorpEvtResponse wrapper element. A caller gets no result value or error text
        ''' through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
