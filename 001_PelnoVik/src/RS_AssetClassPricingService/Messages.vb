Namespace RS_AssetClassPricingService
    
    ''' <summary>
    ''' AddFundToPoolRequest is the body of one request message. Because IsWrapped is true, its five
    ''' strings are written as child elements inside one wrapper element named by WrapperName, in
    ''' the namespace given by WrapperNamespace. The receiving side picks the operation by that
    ''' wrapper, so renaming the wrapper or moving it to another namespace stops the message from
    ''' matching. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced lets editors hide the type from ordinary completion lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundToPool", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFundToPoolRequest
        
        ''' <summary>
        ''' Order sets this element's position inside the wrapper, and members are written in
        ''' ascending Order, here 0 to 4. Reordering or inserting a member changes the XML, so the
        ''' other side must change with it. IsNullable on the XmlSerializer attribute means a
        ''' Nothing string is written as an element marked xsi:nil instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        ''' <summary>
        ''' v_sPoolIDName (Order 1) and v_sPoolName (Order 2) are separate elements. Nothing in this
        ''' class ties their values to v_sPoolID, so keeping the three consistent is left to whoever
        ''' fills the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolIDName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_sDescription has the highest Order, 4, so it is the last element in the wrapper. A new
        ''' member appended after it would take Order 5, which leaves the existing positions as they
        ''' are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDescription As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and then set
        ''' each public field from the incoming XML. Any field whose element is missing keeps its
        ''' default, which is Nothing for these strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one argument per body member, in the same sequence as their Order values, so a
        ''' caller can build a complete request in one expression.
        ''' </summary>
        Public Sub New(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String, ByVal v_sFundCode As String, ByVal v_sDescription As String)
            MyBase.New
            ' Each parameter has the same name as its field, so Me is what makes the left side
            ' refer to the field. Without it the statement would assign the parameter to itself
            ' and leave the field Nothing.
            Me.v_sPoolID = v_sPoolID
            Me.v_sPoolIDName = v_sPoolIDName
            Me.v_sPoolName = v_sPoolName
            Me.v_sFundCode = v_sFundCode
            Me.v_sDescription = v_sDescription
        End Sub
    End Class
    
    ''' <summary>
    ''' AddFundToPoolResponse has no body members, so the reply is an empty wrapper element and the
    ''' caller learns only that a reply arrived. The class still has to exist, because the reply
    ''' wrapper is read into an instance of it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFundToPoolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFundToPoolResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' AssignFundToPoolRequest carries an untyped DataTable and a message string. When a DataTable
    ''' is written as XML it includes its own schema next to its rows, and serialization fails if
    ''' its TableName is empty. Callers must therefore give the table a name before sending it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignFundToPool", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AssignFundToPoolRequest
        
        ''' <summary>
        ''' Because v_DT is declared as the base DataTable type, any table shape passes through.
        ''' This contract does not describe which columns the service reads, so the two sides must
        ''' agree on the layout outside this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        ''' <summary>
        ''' r_sMesg appears both in this request and in AssignFundToPoolResponse, so one string goes
        ''' to the service and another comes back. They are separate fields on separate objects: the
        ''' reply never overwrites the value in the request instance.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The DataTable is stored by reference, so rows the caller changes after construction but
        ''' before serialization are included in what is sent.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal r_sMesg As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' AssignFundToPoolResponse pairs a Boolean result with the message string returned from the
    ''' operation, at Order 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignFundToPoolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AssignFundToPoolResponse
        
        ''' <summary>
        ''' AssignFundToPoolResult has no IsNullable because a Boolean cannot be Nothing. If the
        ''' element is missing from the reply, the field keeps its default of False, which cannot be
        ''' told apart from a False the service actually sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AssignFundToPoolResult As Boolean
        
        ''' <summary>
        ''' After a call, this is where the returned message is read. The r_sMesg on the request
        ''' object still holds only what was sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AssignFundToPoolResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.AssignFundToPoolResult = AssignFundToPoolResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' ChangeTrnNStgyValDateRequest sends a list of fund codes, a current and a new value date, and
    ''' a message string. It is the only request in this namespace whose body holds an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeTrnNStgyValDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ChangeTrnNStgyValDateRequest
        
        ''' <summary>
        ''' XmlArray writes the strings as item elements inside one v_arrFundList container. With
        ''' IsNullable, a Nothing array becomes a nil container, while an empty array becomes a
        ''' container with no children, so the receiver can tell the two apart. For example, an
        ''' array of two codes gives one container holding two string elements, in array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public v_arrFundList() As String
        
        ''' <summary>
        ''' Date is a value type, so it cannot be Nothing and takes no IsNullable. A date that is
        ''' never assigned is still sent, as the default Date value, rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCurValDate As Date
        
        ''' <summary>
        ''' v_dtCurValDate and v_dtNewValDate have the same type and sit at Order 1 and 2. Passing
        ''' them to the constructor in swapped order compiles without error and swaps their meaning
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtNewValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is kept by reference, not copied. Changes the caller makes to its elements
        ''' before the message is serialized are therefore part of what is sent.
        ''' </summary>
        Public Sub New(ByVal v_arrFundList() As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date, ByVal r_sMesg As String)
            MyBase.New
            Me.v_arrFundList = v_arrFundList
            Me.v_dtCurValDate = v_dtCurValDate
            Me.v_dtNewValDate = v_dtNewValDate
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' ChangeTrnNStgyValDateResponse returns a Boolean result at Order 0 and the reply's copy of
    ''' r_sMesg at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeTrnNStgyValDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ChangeTrnNStgyValDateResponse
        
        ''' <summary>
        ''' An absent result element leaves this at False, the Boolean default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ChangeTrnNStgyValDateResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ChangeTrnNStgyValDateResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.ChangeTrnNStgyValDateResult = ChangeTrnNStgyValDateResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' CloseACPricingByFundRequest carries six members, Order 0 to 5: a fund list held in one
    ''' string, a value date held as text, the message string, a pool date held as a real Date, a
    ''' pool ID and an integer pool number.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseACPricingByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CloseACPricingByFundRequest
        
        ''' <summary>
        ''' v_suFundList is a single string, not an array. However the caller packs several funds
        ''' into it, the text passes through untouched, because this class does no splitting or
        ''' checking.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundList As String
        
        ''' <summary>
        ''' v_sValDate is a String, so no date conversion takes place here and its text format is
        ''' whatever the caller supplies. By contrast, v_dtPoolDate at Order 3 is a Date and is
        ''' written in XML date-time form.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValDate As String
        
        ''' <summary>
        ''' r_sMesg sits at Order 2, between the two dates. Both the wire order and the constructor
        ''' arguments put it in that middle position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtPoolDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        ''' <summary>
        ''' v_iPoolNo is an Integer. Left unset it is sent as 0, so the receiver sees the same value
        ''' for an unset field as for a real pool number of zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_iPoolNo As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the Order values 0 to 5, so the message string is the third
        ''' argument, not the last.
        ''' </summary>
        Public Sub New(ByVal v_suFundList As String, ByVal v_sValDate As String, ByVal r_sMesg As String, ByVal v_dtPoolDate As Date, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer)
            MyBase.New
            Me.v_suFundList = v_suFundList
            Me.v_sValDate = v_sValDate
            Me.r_sMesg = r_sMesg
            Me.v_dtPoolDate = v_dtPoolDate
            Me.v_sPoolID = v_sPoolID
            Me.v_iPoolNo = v_iPoolNo
        End Sub
    End Class
    
    ''' <summary>
    ''' CloseACPricingByFundResponse returns the same Boolean-plus-message pair that the other
    ''' pricing operations here use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseACPricingByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CloseACPricingByFundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CloseACPricingByFundResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CloseACPricingByFundResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.CloseACPricingByFundResult = CloseACPricingByFundResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' CreateTrnNStrategyRequest carries a fund code and two dates. Unlike
    ''' ChangeTrnNStgyValDateRequest, it has no message string, so nothing travels back through the
    ''' request side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateTrnNStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateTrnNStrategyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundCode As String
        
        ''' <summary>
        ''' v_dtLastValDate (Order 1) and v_dtValDate (Order 2) share the Date type. The compiler
        ''' cannot catch swapped constructor arguments, so callers must pass them in this order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLastValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtValDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_suFundCode As String, ByVal v_dtLastValDate As Date, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_suFundCode = v_suFundCode
            Me.v_dtLastValDate = v_dtLastValDate
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    ''' <summary>
    ''' CreateTrnNStrategyResponse carries only a Boolean. Unlike several other responses here it
    ''' has no r_sMesg, so this operation returns no text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateTrnNStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateTrnNStrategyResponse
        
        ''' <summary>
        ''' If the result element is missing, the field stays False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CreateTrnNStrategyResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CreateTrnNStrategyResult As Boolean)
            MyBase.New
            Me.CreateTrnNStrategyResult = CreateTrnNStrategyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' DeletePoolIDAssignRequest sends two strings. No ElementName is given, so the element names
    ''' on the wire are taken from the field names; s_PoolID and s_Pools must keep exactly these
    ''' spellings for the receiver to find them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePoolIDAssign", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeletePoolIDAssignRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_PoolID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_Pools As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal s_PoolID As String, ByVal s_Pools As String)
            MyBase.New
            Me.s_PoolID = s_PoolID
            Me.s_Pools = s_Pools
        End Sub
    End Class
    
    ''' <summary>
    ''' DeletePoolIDAssignResponse is an empty wrapper. A completed call shows only that the reply
    ''' arrived.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePoolIDAssignResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeletePoolIDAssignResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteuFundRequest sends one string, whose element name comes from the field name
    ''' s_uFundCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteuFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteuFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public s_uFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal s_uFundCode As String)
            MyBase.New
            Me.s_uFundCode = s_uFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteuFundResponse has no members. The reply wrapper is read into an empty instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteuFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteuFundResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetACPricingTrnRequest has the same three members, in the same Order, as
    ''' GetACPricingTrnMainRequest. The two messages differ only in WrapperName, which is what
    ''' routes each one to its own operation and, in turn, to a different result table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetACPricingTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetACPricingTrnRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' v_dtValDate at Order 1 is a Date and is always sent. The default Date is sent when the
        ''' caller sets none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sPoolID As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetACPricingTrnResponse returns a typed table from DsProGenAc. The table's schema travels
    ''' with its rows, and the reply is read back into this specific table class, so both sides need
    ''' the same table definition.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetACPricingTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetACPricingTrnResponse
        
        ''' <summary>
        ''' With IsNullable, a Nothing table comes back as a nil element, which leaves this field
        ''' Nothing rather than an empty table. Callers must check for Nothing before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetACPricingTrnResult As DsProGenAc.BoAAAACUnitPricingTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetACPricingTrnResult As DsProGenAc.BoAAAACUnitPricingTrnDataTable)
            MyBase.New
            Me.GetACPricingTrnResult = GetACPricingTrnResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetACPricingTrnMainRequest mirrors GetACPricingTrnRequest member for member. Only the
    ''' wrapper name sets the two apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetACPricingTrnMain", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetACPricingTrnMainRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sPoolID As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetACPricingTrnMainResponse returns a different DsProGenAc table type from
    ''' GetACPricingTrnResponse, even though the two requests carry identical inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetACPricingTrnMainResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetACPricingTrnMainResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetACPricingTrnMainResult As DsProGenAc.pBoAAAACPricingTrnMainRecDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetACPricingTrnMainResult As DsProGenAc.pBoAAAACPricingTrnMainRecDataTable)
            MyBase.New
            Me.GetACPricingTrnMainResult = GetACPricingTrnMainResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAcTrnNStrategyRequest puts its date first, at Order 0, followed by the fund code and pool
    ''' ID. In GetACPricingTrnRequest the date sits at Order 1, so the argument orders of the two
    ''' constructors are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAcTrnNStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAcTrnNStrategyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_suFundCode As String, ByVal v_sPoolID As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_suFundCode = v_suFundCode
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetAcTrnNStrategyResponse returns another typed table from DsProGenAc. A nil element leaves
    ''' the field Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAcTrnNStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAcTrnNStrategyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAcTrnNStrategyResult As DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAcTrnNStrategyResult As DsProGenAc.pBoAAAACUnitPricingTrnSelectACTrnNStrategyDataTable)
            MyBase.New
            Me.GetAcTrnNStrategyResult = GetAcTrnNStrategyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetFundStrategyRequest sends a strategy date and a pool ID. Its reply table type is the one
    ''' UpdateFundStrategyRequest does not use: that request sends an untyped DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundStrategyRequest
        
        ''' <summary>
        ''' If unset, v_dtStrategyDate is sent as the default Date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStrategyDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtStrategyDate As Date, ByVal v_sPoolID As String)
            MyBase.New
            Me.v_dtStrategyDate = v_dtStrategyDate
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetFundStrategyResponse wraps a single typed table at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundStrategyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundStrategyResult As DsProGenAc.BoAAAACFundStrategyDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundStrategyResult As DsProGenAc.BoAAAACFundStrategyDataTable)
            MyBase.New
            Me.GetFundStrategyResult = GetFundStrategyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolDetailsRequest has the same two string members as GetPoolIDPoolsRequest. Both
    ''' responses return BoAAAACFundPoolAssignedDataTable, so only the wrapper name decides which
    ''' operation handles the call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPools As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sPoolID As String, ByVal v_sPools As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
            Me.v_sPools = v_sPools
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolDetailsResponse uses the same table type as GetPoolIDPoolsResponse, so code that
    ''' reads one result can read the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPoolDetailsResult As DsProGenAc.BoAAAACFundPoolAssignedDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPoolDetailsResult As DsProGenAc.BoAAAACFundPoolAssignedDataTable)
            MyBase.New
            Me.GetPoolDetailsResult = GetPoolDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolIDRequest sends one pool ID. Its reply uses a table type separate from the one
    ''' GetPoolDetailsResponse uses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sPoolID As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolIDResponse returns the grouped-by-pool table type from DsProGenAc, which is Nothing
    ''' if the reply element is nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPoolIDResult As DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPoolIDResult As DsProGenAc.pBoAAAACFundPoolAssignedGroupByPoolIDDataTable)
            MyBase.New
            Me.GetPoolIDResult = GetPoolIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolIDPoolsRequest sends v_sPoolID at Order 0 and v_sPools at Order 1, each written as
    ''' nil when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolIDPools", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolIDPoolsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPools As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sPoolID As String, ByVal v_sPools As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
            Me.v_sPools = v_sPools
        End Sub
    End Class
    
    ''' <summary>
    ''' GetPoolIDPoolsResponse wraps the shared pool-assignment table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoolIDPoolsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPoolIDPoolsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPoolIDPoolsResult As DsProGenAc.BoAAAACFundPoolAssignedDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPoolIDPoolsResult As DsProGenAc.BoAAAACFundPoolAssignedDataTable)
            MyBase.New
            Me.GetPoolIDPoolsResult = GetPoolIDPoolsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTotPoolNoRequest sends one pool ID and expects an integer back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTotPoolNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTotPoolNoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sPoolID As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetTotPoolNoResponse carries a single Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTotPoolNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTotPoolNoResponse
        
        ''' <summary>
        ''' An Integer cannot be Nothing. A reply without this element leaves it at 0, the same
        ''' value as a real count of zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetTotPoolNoResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTotPoolNoResult As Integer)
            MyBase.New
            Me.GetTotPoolNoResult = GetTotPoolNoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundRequest sends one string whose element name is taken from the field name
    ''' v_suFUndCode. XML names are case sensitive, so renaming this field, even only to change its
    ''' letter case, changes the element and breaks the match with the receiver.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFUndCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_suFUndCode As String)
            MyBase.New
            Me.v_suFUndCode = v_suFUndCode
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundResponse is one of four responses here that return aaAAAACFundCalsavoDataTable. The
    ''' others are GetUFundListResponse, GetUFundbyFundPoolIDResponse and GetUFundbyPoolIDResponse,
    ''' and UpdateuFundRequest sends that same table type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUFundResult As DsProGenAc.aaAAAACFundCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUFundResult As DsProGenAc.aaAAAACFundCalsavoDataTable)
            MyBase.New
            Me.GetUFundResult = GetUFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundListRequest has no body members, so the request is an empty wrapper element whose
    ''' name alone selects the operation. The constructor is still needed so that an instance can be
    ''' made and serialized.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundListRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundListResponse returns the same table type as GetUFundResponse, with no filter sent by
    ''' the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUFundListResult As DsProGenAc.aaAAAACFundCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUFundListResult As DsProGenAc.aaAAAACFundCalsavoDataTable)
            MyBase.New
            Me.GetUFundListResult = GetUFundListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundbyFundPoolIDRequest sends only v_suFundCode. Its reply uses the shared
    ''' aaAAAACFundCalsavoDataTable type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundbyFundPoolID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundbyFundPoolIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_suFundCode As String)
            MyBase.New
            Me.v_suFundCode = v_suFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundbyFundPoolIDResponse is Nothing when the reply element is nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundbyFundPoolIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundbyFundPoolIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUFundbyFundPoolIDResult As DsProGenAc.aaAAAACFundCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUFundbyFundPoolIDResult As DsProGenAc.aaAAAACFundCalsavoDataTable)
            MyBase.New
            Me.GetUFundbyFundPoolIDResult = GetUFundbyFundPoolIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundbyPoolIDRequest sends only v_sPoolID and gets the same table type back as
    ''' GetUFundbyFundPoolIDRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundbyPoolID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundbyPoolIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sPoolID As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' GetUFundbyPoolIDResponse wraps the shared table type at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUFundbyPoolIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUFundbyPoolIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUFundbyPoolIDResult As DsProGenAc.aaAAAACFundCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUFundbyPoolIDResult As DsProGenAc.aaAAAACFundCalsavoDataTable)
            MyBase.New
            Me.GetUFundbyPoolIDResult = GetUFundbyPoolIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' ProcessInvPoolRequest sends a value date, a Boolean flag, a fund code, a pool ID and a pool
    ''' number, in that Order. Three of the five are value types that are sent even when the caller
    ''' never sets them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessInvPool", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessInvPoolRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' v_bFund is a Boolean with no way to express an unset value. Left alone it is sent as
        ''' False, so a caller that means True must set it explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_bFund As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        ''' <summary>
        ''' v_iPoolNo defaults to 0 when not assigned, and that 0 is sent like any other number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_iPoolNo As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 to 4, so the flag comes second, between the date and the
        ''' fund code.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_bFund As Boolean, ByVal v_suFundCode As String, ByVal v_sPoolID As String, ByVal v_iPoolNo As Integer)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_bFund = v_bFund
            Me.v_suFundCode = v_suFundCode
            Me.v_sPoolID = v_sPoolID
            Me.v_iPoolNo = v_iPoolNo
        End Sub
    End Class
    
    ''' <summary>
    ''' ProcessInvPoolResponse returns an untyped DataTable. Its schema arrives with the rows, so
    ''' the caller gets whatever columns the service produced, with no compile-time shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessInvPoolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessInvPoolResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProcessInvPoolResult As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ProcessInvPoolResult As System.Data.DataTable)
            MyBase.New
            Me.ProcessInvPoolResult = ProcessInvPoolResult
        End Sub
    End Class
    
    ''' <summary>
    ''' ProcessMACPricingRequest sends a fund list as one string, a value date, a pool number, the
    ''' message string and a pool ID. Here r_sMesg is at Order 3 and v_sPoolID at Order 4, the
    ''' reverse of CloseACPricingByFundRequest, where the pool ID comes after the message string and
    ''' a date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessMACPricing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessMACPricingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' v_iPoolNo sits at Order 2, before the message string. Left unset it is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iPoolNo As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor parameters follow the Order values, so the message string is the fourth
        ''' argument and the pool ID the fifth.
        ''' </summary>
        Public Sub New(ByVal v_suFundList As String, ByVal v_dtValDate As Date, ByVal v_iPoolNo As Integer, ByVal r_sMesg As String, ByVal v_sPoolID As String)
            MyBase.New
            Me.v_suFundList = v_suFundList
            Me.v_dtValDate = v_dtValDate
            Me.v_iPoolNo = v_iPoolNo
            Me.r_sMesg = r_sMesg
            Me.v_sPoolID = v_sPoolID
        End Sub
    End Class
    
    ''' <summary>
    ''' ProcessMACPricingResponse returns a Boolean result and the reply's copy of the message
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessMACPricingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ProcessMACPricingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ProcessMACPricingResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ProcessMACPricingResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.ProcessMACPricingResult = ProcessMACPricingResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveParamToACTrnRequest names the target field with free text in v_sFieldName and carries
    ''' its value as a Double. This class does not check the name, so any string is sent as given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveParamToACTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveParamToACTrnRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_suFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFieldName As String
        
        ''' <summary>
        ''' v_dValue is a Double. XML serialization writes NaN and the infinities as the tokens NaN,
        ''' INF and -INF, so those values pass through as text rather than failing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dValue As Double
        
        ''' <summary>
        ''' v_bFund is sent as False when unset, just as the flag of the same name in
        ''' ProcessInvPoolRequest is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_bFund As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_suFundCode As String, ByVal v_dtValDate As Date, ByVal v_sFieldName As String, ByVal v_dValue As Double, ByVal v_bFund As Boolean)
            MyBase.New
            Me.v_suFundCode = v_suFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sFieldName = v_sFieldName
            Me.v_dValue = v_dValue
            Me.v_bFund = v_bFund
        End Sub
    End Class
    
    ''' <summary>
    ''' SaveParamToACTrnResponse is empty, so the reply confirms only that the call came back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveParamToACTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveParamToACTrnResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateFundPoolAssignedRequest repeats the five members of AddFundToPoolRequest at the same
    ''' Order values and adds v_sUpdateType at Order 5. Code that fills one request can therefore
    ''' fill the other by adding just the last field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundPoolAssigned", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundPoolAssignedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolIDName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDescription As String
        
        ''' <summary>
        ''' v_sUpdateType is a plain string. No set of allowed values is enforced here, and Nothing
        ''' is sent as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUpdateType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six arguments follow Order 0 to 5. As in the other constructors, Me is what directs
        ''' each value into its field.
        ''' </summary>
        Public Sub New(ByVal v_sPoolID As String, ByVal v_sPoolIDName As String, ByVal v_sPoolName As String, ByVal v_sFundCode As String, ByVal v_sDescription As String, ByVal v_sUpdateType As String)
            MyBase.New
            Me.v_sPoolID = v_sPoolID
            Me.v_sPoolIDName = v_sPoolIDName
            Me.v_sPoolName = v_sPoolName
            Me.v_sFundCode = v_sFundCode
            Me.v_sDescription = v_sDescription
            Me.v_sUpdateType = v_sUpdateType
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateFundPoolAssignedResponse carries no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundPoolAssignedResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundPoolAssignedResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateFundStrategyRequest sends a value date, an untyped DataTable, a pool ID and a message
    ''' string. As with AssignFundToPoolRequest, the table needs a TableName before it can be
    ''' serialized.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundStrategy", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundStrategyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' v_DT at Order 1 is the base DataTable type, so its column layout is not fixed by this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_DT As System.Data.DataTable, ByVal v_sPoolID As String, ByVal r_sMesg As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_DT = v_DT
            Me.v_sPoolID = v_sPoolID
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateFundStrategyResponse returns a Boolean result with the reply's message string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundStrategyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundStrategyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdateFundStrategyResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateFundStrategyResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.UpdateFundStrategyResult = UpdateFundStrategyResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateUnitNCapitalRequest sends a BoAAAACUnitPricingTrnDataTable, the same table type
    ''' GetACPricingTrnResponse returns. A table read through that operation therefore has the right
    ''' type to be sent back through this one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitNCapital", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUnitNCapitalRequest
        
        ''' <summary>
        ''' Because v_DT is a typed table, only instances of that DsProGenAc class can be assigned
        ''' here, unlike the untyped tables in the strategy and assignment requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenAc.BoAAAACUnitPricingTrnDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As DsProGenAc.BoAAAACUnitPricingTrnDataTable, ByVal r_sMesg As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateUnitNCapitalResponse returns a Boolean result and the reply's message string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitNCapitalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUnitNCapitalResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UpdateUnitNCapitalResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUnitNCapitalResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.UpdateUnitNCapitalResult = UpdateUnitNCapitalResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateuFundRequest sends aaAAAACFundCalsavoDataTable, the type the GetUFund responses
    ''' return, so a table read through those calls can be passed straight in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateuFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateuFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenAc.aaAAAACFundCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As DsProGenAc.aaAAAACFundCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateuFundResponse is an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateuFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateuFundResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' ServiceFault is a data contract named ServiceFault in its own namespace, carrying a message
    ''' text and a stack trace text. It is serialized by data contract rules on its DataMember
    ''' properties, not by the XmlSerializer attributes the message classes use. Serializable also
    ''' allows field-based serialization.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps field-based serialization from writing the extension data. The data
        ''' contract serializer does not write this field either, because it has no DataMember
        ''' attribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept input that lacks this field,
        ''' leaving it Nothing instead of failing. The same holds for StackTraceTextField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' ExtensionData holds any elements the serializer received that this class does not
        ''' define. A fault that is read and then written again therefore keeps them.
        ''' Browsable(false) hides the property from property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter raises PropertyChanged only when the new value is a different object from the
        ''' current one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. Assigning a new String with the
                ' same characters still counts as a change and raises the event, while assigning
                ' the current instance again, or Nothing when the field is already Nothing, raises
                ' nothing.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    ' Listeners identify the property by this string, so it must match the
                    ' property name exactly. Renaming the property without updating this text
                    ' would send notifications no one matches.
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' StackTraceText follows the same pattern as MessageText: store the value, then notify
        ''' only when the reference changes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' PropertyChanged fulfils INotifyPropertyChanged, so bound views can refresh when either
        ''' text property is set, including when deserialization sets it through the property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setting properties with no
        ''' listeners has no side effect beyond creating the arguments. Because the method is
        ''' Protected, derived classes can raise the event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
