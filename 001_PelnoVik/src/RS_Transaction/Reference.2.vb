' Message contracts for two wrapped SOAP operations, TransferGridViewTable and RollEQTCorpEvt,
' each with a request class and a response class. A caller fills a request object, the
' service-model runtime writes its public fields as child elements of the named wrapper element in
' the Order given, and the reply is read back into the matching response class. The classes hold
' no logic and share no state; each instance is a plain bag of fields for one message. Wrapper
' names, namespaces and Order values must all match what the service expects, or the elements will
' not line up on either side.
Option Strict On
Option Explicit On


Namespace RS_Transaction
    
    ''' <summary>
    ''' Request body for TransferGridViewTable: a grid table and twenty scalar parameters, all sent
    ''' together inside one TransferGridViewTable wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferGridViewTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TransferGridViewTableRequest
        
        ''' <summary>
        ''' XmlElement with IsNullable set makes a Nothing table travel as an element marked nil
        ''' instead of being left out of the message, so the receiver still sees the element at
        ''' position 0; the same holds for every string field marked this way below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtGridView As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so an unset trade date is still sent,
        ''' holding the default 0001-01-01 00:00:00 rather than being omitted; the other Date fields
        ''' behave the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtSettlementDate As Date
        
        ''' <summary>
        ''' An unset Double goes out as 0, which the receiver cannot tell apart from a price of
        ''' zero; v_dExercisePrice and v_dReinvestPrice work the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_dTranPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public v_dExercisePrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_dtMaturityDate As Date
        
        ''' <summary>
        ''' Sent as a plain integer with no range check here; any value, including 0 when unset,
        ''' reaches the service unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_iTBasis As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_dReinvestPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dtReinvestDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public v_iByGrossProceed As Integer
        
        ''' <summary>
        ''' s_ErrMsg also appears in TransferGridViewTableResponse, so a value goes out with the
        ''' request and a separate value comes back in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_ErrMsg As String
        
        ''' <summary>
        ''' A parameterless constructor leaves every field at its default, so the caller can set
        ''' only the fields it needs before the message is written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are copied into the fields one for one, in the same order as the body
        ''' members, so argument position 0 is dtGridView and position 20 is s_ErrMsg; the table is
        ''' stored as a reference, not a copy.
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
    
    ''' <summary>
    ''' Reply to TransferGridViewTable, read from a wrapper element named
    ''' TransferGridViewTableResponse that holds exactly two body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TransferGridViewTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TransferGridViewTableResponse
        
        ''' <summary>
        ''' The integer return value of the operation is carried at Order 0, ahead of the returned
        ''' error text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public TransferGridViewTableResult As Integer
        
        ''' <summary>
        ''' The s_ErrMsg value sent back by the service; it is Nothing when the reply has the
        ''' element marked nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_ErrMsg As String
        
        ''' <summary>
        ''' An empty response the runtime can create and then fill from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both reply fields at once, with the result first and then the error text.
        ''' </summary>
        Public Sub New(ByVal TransferGridViewTableResult As Integer, ByVal s_ErrMsg As String)
            MyBase.New
            Me.TransferGridViewTableResult = TransferGridViewTableResult
            Me.s_ErrMsg = s_ErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for RollEQTCorpEvt: six identifying values plus two flags, wrapped in a
    ''' RollEQTCorpEvt element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollEQTCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RollEQTCorpEvtRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDecID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockCode As String
        
        ''' <summary>
        ''' Booleans cannot be nil, so both flags are always present in the message and default to
        ''' False when the caller leaves them unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_bManAccDate As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_bManualCal As Boolean
        
        ''' <summary>
        ''' Leaves the strings as Nothing, the date at its minimum value and both flags False until
        ''' the caller assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the eight fields in body-member order, from v_sEvtDecID at Order 0 through
        ''' v_bManualCal at Order 7.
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
    
    ''' <summary>
    ''' The reply to RollEQTCorpEvt has no body members, so it carries only an empty wrapper element
    ''' and returns no data or error text to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RollEQTCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RollEQTCorpEvtResponse
        
        ''' <summary>
        ''' The only constructor; with no fields to fill, an instance holds no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
