Namespace RS_Accounting
    
    ''' <summary>
    ''' With IsWrapped set, the message body is one element named by WrapperName in the tempuri.org
    ''' namespace. This request declares no body members, so the call is sent as that wrapper
    ''' element with nothing inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddNewGLChart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddNewGLChartRequest
        
        ''' <summary>
        ''' The parameterless constructor lets the message layer create the instance before it fills
        ''' any members. Since this class has no members, this is the only way to build the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The service pairs this with the request by the wrapper name. The wrapper is empty, so the
    ''' caller gets no data back, only normal completion or a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddNewGLChartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddNewGLChartResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries exactly one body member, the journal ID string, inside the
    ''' ApproveByJournalID wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ApproveByJournalID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ApproveByJournalIDRequest
        
        ''' <summary>
        ''' Order fixes where the element sits inside the wrapper. With IsNullable, when the
        ''' XmlSerializer formats this message, a Nothing ID is written as an element marked xsi:nil
        ''' instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sJournalID As String
        
        ''' <summary>
        ''' Leaves v_sJournalID as Nothing, which is still sent, as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given, with no trimming or validation. An empty or Nothing ID
        ''' reaches the service unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sJournalID As String)
            MyBase.New
            Me.v_sJournalID = v_sJournalID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ApproveByJournalIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ApproveByJournalIDResponse
        
        ''' <summary>
        ''' Like the other empty responses, this only signals that the approval call returned
        ''' without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' No fund, date or other argument is passed here; the wrapper element alone identifies the
    ''' operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundBizDateBankBal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundBizDateBankBalRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundBizDateBankBalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundBizDateBankBalResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexManualJournalTrnByAccDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexManualJournalTrnByAccDateRequest
        
        ''' <summary>
        ''' Date is a value type, so this member cannot be nil and carries no IsNullable flag. If
        ''' the parameterless constructor is used and the field is never set, the default Date
        ''' (midnight of the first day of year 1) is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtAccDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_dtAccDate As Date)
            MyBase.New
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class
    
    ''' <summary>
    ''' A single result member holds the returned table. A Nothing result is allowed and arrives as
    ''' a nil element rather than a missing one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexManualJournalTrnByAccDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexManualJournalTrnByAccDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexManualJournalTrnByAccDateResult As DsProGenBo.LorvoVexManualJournalTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is kept by reference, so later changes to it are visible through this message
        ''' object.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexManualJournalTrnByAccDateResult As DsProGenBo.LorvoVexManualJournalTrnDataTable)
            MyBase.New
            Me.GetLorvoVexManualJournalTrnByAccDateResult = GetLorvoVexManualJournalTrnByAccDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Despite the wrapper name, this request has no body members, so no journal ID is transmitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexManualJournalTrnByJournalID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexManualJournalTrnByJournalIDRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexManualJournalTrnByJournalIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexManualJournalTrnByJournalIDResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadNAVDatabyFundCodeValueDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadNAVDatabyFundCodeValueDateRequest
        
        ''' <summary>
        ''' The fund code is element 0 and the value date is element 1 inside the wrapper. Swapping
        ''' the Order values changes the element order the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' This is a value-type date, so it is never nil. It is sent as the minimum Date when left
        ''' unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both members in parameter order and checks neither of them.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValueDate = v_dtValueDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadNAVDatabyFundCodeValueDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadNAVDatabyFundCodeValueDateResponse
        
        ''' <summary>
        ''' The returned history table follows the same nil rule as the other results, so callers
        ''' must handle Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadNAVDatabyFundCodeValueDateResult As DsProGenBo.LorvoVexNavTwrrHstDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LoadNAVDatabyFundCodeValueDateResult As DsProGenBo.LorvoVexNavTwrrHstDataTable)
            MyBase.New
            Me.LoadNAVDatabyFundCodeValueDateResult = LoadNAVDatabyFundCodeValueDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty request: no value date is sent, despite what the operation's name implies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadNAVbyValueDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadNAVbyValueDateRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadNAVbyValueDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoadNAVbyValueDateResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The whole table travels as a single body member. Every row, along with whatever per-row
    ''' state the table's serialization keeps, goes in one message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexManualJournalTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateLorvoVexManualJournalTrnRequest
        
        ''' <summary>
        ''' With IsNullable, a Nothing table is sent as a nil element rather than omitted. The
        ''' service decides what a nil table means.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenBo.LorvoVexManualJournalTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_DT As DsProGenBo.LorvoVexManualJournalTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' An empty reply, so the caller learns nothing beyond success or a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexManualJournalTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateLorvoVexManualJournalTrnResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the fault detail contract. Its name and namespace decide which XML element a client
    ''' matches when reading a fault of this type, so changing either breaks matching with the other
    ''' side.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of runtime Serializable serialization. The data
        ''' contract path uses it to hold elements this class does not declare, so they survive
        ''' being read and sent on again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets Serializable deserialization succeed when a stream lacks this field,
        ''' leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' Browsable false hides the property from property grids. The data contract serializer
        ''' reads and writes it through IExtensibleDataObject.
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
        ''' A DataMember without an explicit name is written as an element named MessageText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' The check compares references, not text. Assigning a different String instance
                ' with the same characters still raises PropertyChanged. Reassigning the same
                ' instance, or assigning Nothing when the field is already Nothing, raises
                ' nothing. For example, assigning one variable holding "abc" twice raises once.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' This uses the same reference test as MessageText and raises with the name
                ' StackTraceText. That string must match the property name exactly, or bound
                ' listeners will not refresh.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive notifications only from the two property setters above; ExtensionData
        ''' changes raise nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a subclass can raise notifications for its own properties. The name is
        ''' passed through unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
