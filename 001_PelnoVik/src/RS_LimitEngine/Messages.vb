Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sComplianceAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' The parameterless constructor leaves all five String fields at Nothing. Each field
        ''' carries XmlElement IsNullable:=true, so an unset field goes out as a nil element inside
        ''' the GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType wrapper rather
        ''' than being left out.
        ''' </summary>
        Public Sub New()
            ' MyBase.New runs the Object constructor. Visual Basic requires a base constructor
            ' call to be the first statement, so any setup added to these constructors must come
            ' after it.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the body Order values 0 to 4, from dealer to type. All five are
        ''' String, so two swapped arguments still compile. For example, New("D1", "A", "B", "Y",
        ''' "T") stores "A" in v_sComplianceAssetClass at Order 1 and "Y" in v_sApprovalFlag at
        ''' Order 3. Any other argument order sends the values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal v_sDealer As String, ByVal v_sComplianceAssetClass As String, ByVal v_sBreachType As String, ByVal v_sApprovalFlag As String, ByVal v_sType As String)
            MyBase.New
            ' Each parameter has the same name as its field, and Me. is what selects the field.
            ' Without Me. the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.v_sDealer = v_sDealer
            Me.v_sComplianceAssetClass = v_sComplianceAssetClass
            Me.v_sBreachType = v_sBreachType
            Me.v_sApprovalFlag = v_sApprovalFlag
            ' v_sType is set last and sits at Order 4, so it is the final element in the wrapped
            ' request body.
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' Leaves the result table at Nothing. Because the member is marked nullable, a reply built
        ''' this way carries a nil
        ''' GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult element, not
        ''' an empty table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given breach-approval table as the only body member, at Order 0. Assigning a
        ''' reference does not copy the table, so rows the caller changes before the message is
        ''' written are the rows that get serialized.
        ''' </summary>
        Public Sub New(ByVal GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult = GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByAdditionalLimitRequestList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByAdditionalLimitRequestListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Date is a value type and this field has no IsNullable setting, so it can never be nil.
        ''' This constructor leaves v_dtTradeDate at #1/1/0001#, and that date is still sent in the
        ''' GetBreachAprTrnByAdditionalLimitRequestList body unless a real trade date is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The trade date is the only body member, at Order 0. A Date argument is copied by value,
        ''' so later changes to the caller's variable do not reach this request.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByAdditionalLimitRequestListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByAdditionalLimitRequestListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachAprTrnByAdditionalLimitRequestListResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing here, and the nullable attribute renders it as a nil element.
        ''' Code that reads Rows on a result left this way gets a NullReferenceException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the breach-approval table for the request-list call. The same
        ''' _FoDORDAVIOBreachAprTrnDataTable type comes back from the dealer/asset-class, breach ID
        ''' and both product-type calls, and UpdateBreachAprTrnRequest.DT takes it. Rows read
        ''' through any of those calls can therefore be handed to that update message without
        ''' conversion.
        ''' </summary>
        Public Sub New(ByVal GetBreachAprTrnByAdditionalLimitRequestListResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.GetBreachAprTrnByAdditionalLimitRequestListResult = GetBreachAprTrnByAdditionalLimitRequestListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByBreachID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByBreachIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strBreachID As String
        
        ''' <summary>
        ''' Leaves v_strBreachID at Nothing, which is sent as a nil element.
        ''' GetBreachDetailByBreachIDRequest has the same single-string shape and differs only in
        ''' its wrapper name and the table type of its reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the breach identifier as the sole body member, at Order 0 of the
        ''' GetBreachAprTrnByBreachID wrapper. MessageBodyMember sets no Name, so the field name
        ''' itself becomes the element name, and renaming this field renames the element on the
        ''' wire.
        ''' </summary>
        Public Sub New(ByVal v_strBreachID As String)
            MyBase.New
            Me.v_strBreachID = v_strBreachID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByBreachIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByBreachIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachAprTrnByBreachIDResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' Leaves GetBreachAprTrnByBreachIDResult at Nothing. A caller sees a nil element here,
        ''' which is distinct from a table with zero rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the breach-approval table for one breach ID. Nothing in this class limits how many
        ''' rows the table may hold.
        ''' </summary>
        Public Sub New(ByVal GetBreachAprTrnByBreachIDResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.GetBreachAprTrnByBreachIDResult = GetBreachAprTrnByBreachIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strProductType As String
        
        ''' <summary>
        ''' Leaves v_strProductType at Nothing, sent as a nil element. This field uses the v_str
        ''' prefix, while GetFoTempWorkingTrnByProductTypeRequest uses v_sProductType. Because
        ''' element names come from field names, the two requests put different element names on the
        ''' wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the product type as the only element of the GetBreachAprTrnByProductType body.
        ''' </summary>
        Public Sub New(ByVal v_strProductType As String)
            MyBase.New
            Me.v_strProductType = v_strProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachAprTrnByProductTypeResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' Leaves the result at Nothing. The reply shape matches the other breach-approval lookups,
        ''' with one nullable table at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the product-type breach-approval table by reference, under the element name
        ''' GetBreachAprTrnByProductTypeResult.
        ''' </summary>
        Public Sub New(ByVal GetBreachAprTrnByProductTypeResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.GetBreachAprTrnByProductTypeResult = GetBreachAprTrnByProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByProductType_TradeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByProductType_TradeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Leaves v_strProductType at Nothing but v_dtTradeDate at #1/1/0001#. The string can go
        ''' out as nil, but the date has no nullable form, so it always carries a value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The String comes first and the Date second, matching Order 0 and 1. Unlike the
        ''' all-string requests, an argument-order mistake here fails to compile under these types,
        ''' apart from implicit conversions that Option Strict Off allows.
        ''' </summary>
        Public Sub New(ByVal v_strProductType As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_strProductType = v_strProductType
            ' v_dtTradeDate is the Order 1 element, written after the product type in the
            ' GetBreachAprTrnByProductType_TradeDate wrapper.
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachAprTrnByProductType_TradeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachAprTrnByProductType_TradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachAprTrnByProductType_TradeDateResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' Leaves GetBreachAprTrnByProductType_TradeDateResult at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the breach-approval table filtered by both product type and trade date, using
        ''' the same typed table as the product-type-only reply.
        ''' </summary>
        Public Sub New(ByVal GetBreachAprTrnByProductType_TradeDateResult As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.GetBreachAprTrnByProductType_TradeDateResult = GetBreachAprTrnByProductType_TradeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetailByBreachID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetailByBreachIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strBreachID As String
        
        ''' <summary>
        ''' Leaves v_strBreachID at Nothing. The wrapper is GetBreachDetailByBreachID, so this
        ''' request goes to a different operation than GetBreachAprTrnByBreachIDRequest, even though
        ''' the body element has the same name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the breach identifier at Order 0. The body element name is identical to the one in
        ''' GetBreachAprTrnByBreachIDRequest, so the wrapper name is the only thing on the wire that
        ''' tells the two requests apart.
        ''' </summary>
        Public Sub New(ByVal v_strBreachID As String)
            MyBase.New
            Me.v_strBreachID = v_strBreachID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetailByBreachIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetailByBreachIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachDetailByBreachIDResult As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        
        ''' <summary>
        ''' Leaves the detail table at Nothing. This reply uses _FoDORDAVIOBreachDetailTrnDataTable,
        ''' not the approval table used by the GetBreachAprTrn replies.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the breach-detail table. UpdateBreachDetailTrnRequest.DT has the same type, so
        ''' rows read here can be sent back through that message.
        ''' </summary>
        Public Sub New(ByVal GetBreachDetailByBreachIDResult As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            MyBase.New
            Me.GetBreachDetailByBreachIDResult = GetBreachDetailByBreachIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetails_DataTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetails_DataTableRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTranMode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strOrderAllo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iSettleLeg As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ProductType As String
        
        ''' <summary>
        ''' Leaves v_DT and all four strings at Nothing and v_iSettleLeg at 0. The Integer has no
        ''' nullable form, so 0 is always sent, while the others go out as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters follow Orders 0 to 5. Stock code, transaction mode and order allocation
        ''' are three adjacent Strings, so swapping them compiles. For example, New(t, "S", "B",
        ''' "A", 1, "P") puts "B" in v_strTranMode and "A" in v_strOrderAllo. The DataTable is an
        ''' untyped System.Data.DataTable, not one of the DsProRskMo typed tables.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_strStockCode As String, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_ProductType As String)
            MyBase.New
            ' v_DT keeps a reference to the caller's table, not a copy. Any rows added to it
            ' before the message is written are included.
            Me.v_DT = v_DT
            Me.v_strStockCode = v_strStockCode
            Me.v_strTranMode = v_strTranMode
            Me.v_strOrderAllo = v_strOrderAllo
            ' v_iSettleLeg is copied by value. It is the only value-type member in this body, so
            ' it is the only one that can never be nil.
            Me.v_iSettleLeg = v_iSettleLeg
            Me.v_ProductType = v_ProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetails_DataTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetails_DataTableResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachDetails_DataTableResult As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves the result at Nothing. The reply is a plain DataTable, so its columns are not
        ''' fixed by any typed schema in this class.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned untyped table at Order 0, under the element name
        ''' GetBreachDetails_DataTableResult.
        ''' </summary>
        Public Sub New(ByVal GetBreachDetails_DataTableResult As System.Data.DataTable)
            MyBase.New
            Me.GetBreachDetails_DataTableResult = GetBreachDetails_DataTableResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetails_Transaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetails_TransactionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dTranAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTranMode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strOrderAllo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iSettleLeg As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_iCashFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTempTranID As String
        
        ''' <summary>
        ''' Leaves the five Strings at Nothing, v_dTranAmount at 0.0, and v_iSettleLeg and
        ''' v_iCashFlag at 0. The three numeric members are always sent, even when they were never
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters follow Orders 0 to 7. The two Integers sit next to each other, so
        ''' New(f, s, 100.5, m, a, 2, 1, t) sets v_iSettleLeg to 2 and v_iCashFlag to 1, and
        ''' reversing them compiles without complaint. v_dTranAmount is third, between the stock
        ''' code and the transaction mode.
        ''' </summary>
        Public Sub New(ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_dTranAmount As Double, ByVal v_strTranMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_iCashFlag As Integer, ByVal v_sTempTranID As String)
            MyBase.New
            Me.v_strFundCode = v_strFundCode
            Me.v_strStockCode = v_strStockCode
            ' The Double amount is copied by value and cannot be nil. An amount of 0 is
            ' indistinguishable on the wire from an amount that was never set.
            Me.v_dTranAmount = v_dTranAmount
            Me.v_strTranMode = v_strTranMode
            Me.v_strOrderAllo = v_strOrderAllo
            Me.v_iSettleLeg = v_iSettleLeg
            Me.v_iCashFlag = v_iCashFlag
            ' v_sTempTranID uses the spelling TempTran, the same as GetLimit_CashRequest.
            ' GetFoTempWorkingTrnByTempTrnIDRequest spells its field v_sTempTrnID, so the element
            ' names differ between those messages.
            Me.v_sTempTranID = v_sTempTranID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBreachDetails_TransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBreachDetails_TransactionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBreachDetails_TransactionResult As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves GetBreachDetails_TransactionResult at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped table returned for the single-transaction breach check, under the
        ''' GetBreachDetails_TransactionResult element.
        ''' </summary>
        Public Sub New(ByVal GetBreachDetails_TransactionResult As System.Data.DataTable)
            MyBase.New
            Me.GetBreachDetails_TransactionResult = GetBreachDetails_TransactionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerFOTotal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerFOTotalRequest
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderAllo As String
        
        ''' <summary>
        ''' Leaves all six Strings at Nothing. Every member of this body is nullable, so a request
        ''' built this way serializes as six nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All six parameters are Strings in Order 0 to 5: fund, stock, counterparty code
        ''' (v_sCPCode), type, dealer and order allocation. The compiler cannot catch swapped
        ''' arguments; New("F", "S", "C", "T", "D", "O") is the only mapping that puts each value at
        ''' its intended Order.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_sType As String, ByVal v_sDealer As String, ByVal v_sOrderAllo As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
            Me.v_sType = v_sType
            Me.v_sDealer = v_sDealer
            Me.v_sOrderAllo = v_sOrderAllo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerFOTotalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerFOTotalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDealerFOTotalResult As Double
        
        ''' <summary>
        ''' Leaves GetDealerFOTotalResult at 0.0. A Double has no nil form, so this reply always
        ''' carries a number.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply holds just this Double total at Order 0, with no table and no returned
        ''' parameters.
        ''' </summary>
        Public Sub New(ByVal GetDealerFOTotalResult As Double)
            MyBase.New
            Me.GetDealerFOTotalResult = GetDealerFOTotalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_bLimitFlag As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderAllo As String
        
        ''' <summary>
        ''' Leaves v_bLimitFlag at False and both Strings at Nothing. The Boolean is always sent, so
        ''' False here is indistinguishable from a caller who chose False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean comes first at Order 0, then stock code and order allocation. v_bLimitFlag
        ''' also appears in GetDealerLimitResponse, so the operation receives this flag and can send
        ''' a flag back under the same name.
        ''' </summary>
        Public Sub New(ByVal v_bLimitFlag As Boolean, ByVal v_sStockCode As String, ByVal v_sOrderAllo As String)
            MyBase.New
            Me.v_bLimitFlag = v_bLimitFlag
            Me.v_sStockCode = v_sStockCode
            Me.v_sOrderAllo = v_sOrderAllo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDealerLimitResult As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bLimitFlag As Boolean
        
        ''' <summary>
        ''' Leaves GetDealerLimitResult at 0.0 and v_bLimitFlag at False. Both are value types and
        ''' are always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries two members: the Double limit at Order 0, and a Boolean at Order 1
        ''' that shares its name with the request's flag. A caller that reads only
        ''' GetDealerLimitResult ignores the flag value the reply sends back.
        ''' </summary>
        Public Sub New(ByVal GetDealerLimitResult As Double, ByVal v_bLimitFlag As Boolean)
            MyBase.New
            Me.GetDealerLimitResult = GetDealerLimitResult
            ' This v_bLimitFlag belongs to the response object. Assigning it does not change the
            ' request instance that was sent.
            Me.v_bLimitFlag = v_bLimitFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerLimit_SBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerLimit_SBLRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Leaves v_dtTradeDate at #1/1/0001# and the dealer, stock and counterparty Strings at
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Date comes first at Order 0, followed by three Strings at Orders 1 to 3. Dealer,
        ''' stock code and v_sCPCode can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sDealer As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sDealer = v_sDealer
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDealerLimit_SBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDealerLimit_SBLResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDealerLimit_SBLResult As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Leaves GetDealerLimit_SBLResult at 0.0 and v_dtTradeDate at #1/1/0001#. Neither can be
        ''' nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply pairs the Double limit at Order 0 with a Date at Order 1 named like the
        ''' request's trade date. The date in the reply is whatever the service put there, and it
        ''' can differ from the date that was sent.
        ''' </summary>
        Public Sub New(ByVal GetDealerLimit_SBLResult As Double, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.GetDealerLimit_SBLResult = GetDealerLimit_SBLResult
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFEALimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFEALimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dEndDate As Date
        
        ''' <summary>
        ''' Leaves v_sFundCode at Nothing and v_dEndDate at #1/1/0001#. The d prefix on v_dEndDate
        ''' is not a Double: its type is Date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund code comes at Order 0 and the end date at Order 1 of the GetFEALimit wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dEndDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dEndDate = v_dEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFEALimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFEALimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFEALimitResult As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves GetFEALimitResult at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped DataTable answer. Its columns are set by the service, not by this
        ''' class.
        ''' </summary>
        Public Sub New(ByVal GetFEALimitResult As System.Data.DataTable)
            MyBase.New
            Me.GetFEALimitResult = GetFEALimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByProductType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByProductTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Leaves v_sProductType at Nothing. This is the first of four FoTempWorkingTrn lookups,
        ''' keyed here by product type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the product type as the single body member under the
        ''' GetFoTempWorkingTrnByProductType wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByProductTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByProductTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoTempWorkingTrnByProductTypeResult As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves the result at Nothing. FoTempWorkingTrnDataTable carries no leading underscore,
        ''' unlike the breach tables in this namespace.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same FoTempWorkingTrnDataTable type is returned by the section, section/fund/stock,
        ''' temp-transaction and user lookups, and UpdateFoTempWorkingTrnRequest.v_DT takes it. Rows
        ''' from any of these replies can be passed straight to that update.
        ''' </summary>
        Public Sub New(ByVal GetFoTempWorkingTrnByProductTypeResult As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.GetFoTempWorkingTrnByProductTypeResult = GetFoTempWorkingTrnByProductTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnBySectionID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnBySectionIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSectionID As String
        
        ''' <summary>
        ''' Leaves v_sSectionID at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the section identifier as the only body member, at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sSectionID As String)
            MyBase.New
            Me.v_sSectionID = v_sSectionID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnBySectionIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnBySectionIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoTempWorkingTrnBySectionIDResult As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves GetFoTempWorkingTrnBySectionIDResult at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the working-transaction table for one section, kept by reference.
        ''' </summary>
        Public Sub New(ByVal GetFoTempWorkingTrnBySectionIDResult As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.GetFoTempWorkingTrnBySectionIDResult = GetFoTempWorkingTrnBySectionIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnBySectionID_Fund_Stock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnBySectionID_Fund_StockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSectionID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Leaves all three Strings at Nothing. The section lookup is narrowed here by fund and
        ''' stock.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three Strings in Order 0 to 2: section, fund, stock. New("S1", "F1", "K1") is the only
        ''' call that puts each value under its intended element. Passing fund before section still
        ''' compiles but filters on the wrong values.
        ''' </summary>
        Public Sub New(ByVal v_sSectionID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sSectionID = v_sSectionID
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnBySectionID_Fund_StockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnBySectionID_Fund_StockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoTempWorkingTrnBySectionID_Fund_StockResult As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves the result at Nothing, sent as nil under
        ''' GetFoTempWorkingTrnBySectionID_Fund_StockResult.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the working-transaction table narrowed by section, fund and stock.
        ''' </summary>
        Public Sub New(ByVal GetFoTempWorkingTrnBySectionID_Fund_StockResult As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.GetFoTempWorkingTrnBySectionID_Fund_StockResult = GetFoTempWorkingTrnBySectionID_Fund_StockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByTempTrnID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByTempTrnIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTempTrnID As String
        
        ''' <summary>
        ''' Leaves v_sTempTrnID at Nothing. The element name follows this field's TempTrn spelling,
        ''' not the TempTran spelling used in the breach-transaction and cash-limit requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the temporary transaction identifier at Order 0 of the
        ''' GetFoTempWorkingTrnByTempTrnID wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sTempTrnID As String)
            MyBase.New
            Me.v_sTempTrnID = v_sTempTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByTempTrnIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByTempTrnIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoTempWorkingTrnByTempTrnIDResult As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves GetFoTempWorkingTrnByTempTrnIDResult at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the working-transaction table for the given temporary identifier. Nothing in this
        ''' class fixes how many rows it holds.
        ''' </summary>
        Public Sub New(ByVal GetFoTempWorkingTrnByTempTrnIDResult As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.GetFoTempWorkingTrnByTempTrnIDResult = GetFoTempWorkingTrnByTempTrnIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByUser", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByUserRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Leaves v_sUser at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the user string as the only body member of the GetFoTempWorkingTrnByUser request.
        ''' </summary>
        Public Sub New(ByVal v_sUser As String)
            MyBase.New
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoTempWorkingTrnByUserResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoTempWorkingTrnByUserResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoTempWorkingTrnByUserResult As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves GetFoTempWorkingTrnByUserResult at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the per-user working-transaction table, the same typed table the other
        ''' FoTempWorkingTrn lookups return.
        ''' </summary>
        Public Sub New(ByVal GetFoTempWorkingTrnByUserResult As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.GetFoTempWorkingTrnByUserResult = GetFoTempWorkingTrnByUserResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimitDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimitDetailsRequest
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranMode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderAllo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iSettleLeg As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iCashLimit As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dTranPrice As Double
        
        ''' <summary>
        ''' Leaves the four Strings at Nothing, v_iSettleLeg and v_iCashLimit at 0, and v_dTranPrice
        ''' at 0.0. The three numeric members are always written, even when never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters follow Orders 0 to 6: four Strings, two Integers, then a Double. In
        ''' New(f, s, m, a, 1, 0, 12.5), v_iSettleLeg gets 1, v_iCashLimit gets 0 and v_dTranPrice
        ''' gets 12.5. Swapping the two Integers compiles and sends them under each other's names.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTranMode As String, ByVal v_sOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal v_iCashLimit As Integer, ByVal v_dTranPrice As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sTranMode = v_sTranMode
            Me.v_sOrderAllo = v_sOrderAllo
            Me.v_iSettleLeg = v_iSettleLeg
            Me.v_iCashLimit = v_iCashLimit
            ' v_dTranPrice is the last member, at Order 6, and is copied by value.
            Me.v_dTranPrice = v_dTranPrice
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimitDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimitDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLimitDetailsResult As DsProRskMo.sp_LimitEngineDataTable
        
        ''' <summary>
        ''' Leaves GetLimitDetailsResult at Nothing. The reply type is sp_LimitEngineDataTable,
        ''' shared with GetLimit_BatchResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the limit-engine table by reference as the Order 0 member.
        ''' </summary>
        Public Sub New(ByVal GetLimitDetailsResult As DsProRskMo.sp_LimitEngineDataTable)
            MyBase.New
            Me.GetLimitDetailsResult = GetLimitDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_Batch", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_BatchRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_OrderAllo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dTotalProceed As Double
        
        ''' <summary>
        ''' Leaves v_OrderAllo at Nothing and v_dTotalProceed at 0.0. This field has no s prefix,
        ''' unlike v_sOrderAllo in the other requests, so its element name differs from theirs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the String first (Order 0) and the Double total second (Order 1). This is a
        ''' smaller input than GetLimitDetailsRequest, but it returns the same table type.
        ''' </summary>
        Public Sub New(ByVal v_OrderAllo As String, ByVal v_dTotalProceed As Double)
            MyBase.New
            Me.v_OrderAllo = v_OrderAllo
            ' The Double is copied by value. A total of 0 is sent as 0, never as nil.
            Me.v_dTotalProceed = v_dTotalProceed
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_BatchResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_BatchResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLimit_BatchResult As DsProRskMo.sp_LimitEngineDataTable
        
        ''' <summary>
        ''' Leaves GetLimit_BatchResult at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the limit-engine table for the batch call, with the same typed shape
        ''' GetLimitDetails returns.
        ''' </summary>
        Public Sub New(ByVal GetLimit_BatchResult As DsProRskMo.sp_LimitEngineDataTable)
            MyBase.New
            Me.GetLimit_BatchResult = GetLimit_BatchResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_Batch_Cash", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_Batch_CashRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DataTable As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves v_DataTable at Nothing. The element is nullable, so a request built this way
        ''' sends no table at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passes an untyped DataTable as the whole input. The reply uses the same member name, so
        ''' the table goes out and comes back under one element name, v_DataTable.
        ''' </summary>
        Public Sub New(ByVal v_DataTable As System.Data.DataTable)
            MyBase.New
            Me.v_DataTable = v_DataTable
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_Batch_CashResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_Batch_CashResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DataTable As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves v_DataTable at Nothing. This reply has no Result member, so this table is the
        ''' only thing the GetLimit_Batch_Cash call returns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table. It is a separate reference from the request's v_DataTable, so
        ''' changes to the request's table made after the call are not reflected here.
        ''' </summary>
        Public Sub New(ByVal v_DataTable As System.Data.DataTable)
            MyBase.New
            Me.v_DataTable = v_DataTable
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_Cash", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_CashRequest
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVeto As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iLimitTenor As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dLimitThreshold As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dLimitRuleMax As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTempTranID As String
        
        ''' <summary>
        ''' Leaves the three Strings at Nothing, v_iLimitTenor at 0, and both Doubles at 0.0. The
        ''' Integer and Doubles are always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters in Order 0 to 6. v_sVeto, v_iLimitTenor, v_dLimitThreshold and
        ''' v_dLimitRuleMax sit between the stock code and v_sTempTranID, and they reappear by name
        ''' in GetLimit_CashResponse. The two Doubles are adjacent, so in New(f, s, v, 30, 0.8, 1.0,
        ''' t) swapping 0.8 and 1.0 compiles.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sVeto As String, ByVal v_iLimitTenor As Integer, ByVal v_dLimitThreshold As Double, ByVal v_dLimitRuleMax As Double, ByVal v_sTempTranID As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sVeto = v_sVeto
            Me.v_iLimitTenor = v_iLimitTenor
            ' The threshold and the rule maximum are separate Doubles copied by value. Neither can
            ' be nil.
            Me.v_dLimitThreshold = v_dLimitThreshold
            Me.v_dLimitRuleMax = v_dLimitRuleMax
            Me.v_sTempTranID = v_sTempTranID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit_CashResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLimit_CashResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sVeto As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iLimitTenor As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dLimitThreshold As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dLimitRuleMax As Double
        
        ''' <summary>
        ''' Leaves v_sVeto at Nothing, v_iLimitTenor at 0, and both Doubles at 0.0. There is no
        ''' Result member, so these four fields are the whole reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply returns the four values the request sent at Orders 2 to 5, now at Orders 0 to
        ''' 3. A caller must read all four here; no single result field summarises them.
        ''' </summary>
        Public Sub New(ByVal v_sVeto As String, ByVal v_iLimitTenor As Integer, ByVal v_dLimitThreshold As Double, ByVal v_dLimitRuleMax As Double)
            MyBase.New
            Me.v_sVeto = v_sVeto
            Me.v_iLimitTenor = v_iLimitTenor
            Me.v_dLimitThreshold = v_dLimitThreshold
            ' v_dLimitRuleMax is the last reply member, at Order 3.
            Me.v_dLimitRuleMax = v_dLimitRuleMax
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceLimitByStock_TranType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceLimitByStock_TranTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranType As String
        
        ''' <summary>
        ''' Leaves v_sStockCode and v_sTranType at Nothing, sent as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock code at Order 0, transaction type at Order 1. Both are Strings, so reversing them
        ''' compiles.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sTranType As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sTranType = v_sTranType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceLimitByStock_TranTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceLimitByStock_TranTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetPriceLimitByStock_TranTypeResult As Double
        
        ''' <summary>
        ''' Leaves GetPriceLimitByStock_TranTypeResult at 0.0. The reply always carries a number.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply is just this Double, with no table and no returned parameters.
        ''' </summary>
        Public Sub New(ByVal GetPriceLimitByStock_TranTypeResult As Double)
            MyBase.New
            Me.GetPriceLimitByStock_TranTypeResult = GetPriceLimitByStock_TranTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRadarAuditTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRadarAuditTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CompanyID As String
        
        ''' <summary>
        ''' Leaves CompanyID at Nothing. This field has no v_ prefix, so its element is named
        ''' CompanyID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets CompanyID as the only body member of the GetRadarAuditTrn request.
        ''' </summary>
        Public Sub New(ByVal CompanyID As String)
            MyBase.New
            Me.CompanyID = CompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRadarAuditTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRadarAuditTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRadarAuditTrnResult As DsProGenBo._RadarAuditTrnDataTable
        
        ''' <summary>
        ''' Leaves the result at Nothing. Its type comes from DsProGenBo, not from DsProRskMo like
        ''' the other typed tables in this namespace.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the _RadarAuditTrnDataTable as the Order 0 member of the reply.
        ''' </summary>
        Public Sub New(ByVal GetRadarAuditTrnResult As DsProGenBo._RadarAuditTrnDataTable)
            MyBase.New
            Me.GetRadarAuditTrnResult = GetRadarAuditTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLUnitLimitByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLUnitLimitByFundStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Leaves both Strings at Nothing, sent as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0, stock code at Order 1. Reversing the two Strings still compiles.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLUnitLimitByFundStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLUnitLimitByFundStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSBLUnitLimitByFundStockResult As Double
        
        ''' <summary>
        ''' Leaves GetSBLUnitLimitByFundStockResult at 0.0. A Double cannot be sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries only this Double unit limit.
        ''' </summary>
        Public Sub New(ByVal GetSBLUnitLimitByFundStockResult As Double)
            MyBase.New
            Me.GetSBLUnitLimitByFundStockResult = GetSBLUnitLimitByFundStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTenorLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTenorLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Leaves v_sFundCode and v_sProductType at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0, product type at Order 1 of the GetTenorLimit wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sProductType As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTenorLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTenorLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTenorLimitResult As Integer
        
        ''' <summary>
        ''' Leaves GetTenorLimitResult at 0. It is an Integer, so the reply always contains a whole
        ''' number.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An Integer result, unlike the Double results of the other single-value limit replies.
        ''' </summary>
        Public Sub New(ByVal GetTenorLimitResult As Integer)
            MyBase.New
            Me.GetTenorLimitResult = GetTenorLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByFundStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Veto As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        ''' <summary>
        ''' Leaves all four Strings at Nothing. These fields have no v_ prefix, so their elements
        ''' are FundCode, StockCode, Veto and ProductType.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four Strings in Order 0 to 3, with Veto third. Any swap compiles: New("F", "S", "V",
        ''' "P") is the only mapping that keeps each value under its own element.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal StockCode As String, ByVal Veto As String, ByVal ProductType As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.StockCode = StockCode
            Me.Veto = Veto
            Me.ProductType = ProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByFundStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByFundStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetVetoByFundStockResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Veto As String
        
        ''' <summary>
        ''' Leaves GetVetoByFundStockResult at False and Veto at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply pairs a Boolean at Order 0 with a Veto String at Order 1 that shares the
        ''' request field's name. The Veto string read from the reply is the service's value, not
        ''' the one sent.
        ''' </summary>
        Public Sub New(ByVal GetVetoByFundStockResult As Boolean, ByVal Veto As String)
            MyBase.New
            Me.GetVetoByFundStockResult = GetVetoByFundStockResult
            Me.Veto = Veto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByFundStockWithSS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByFundStockWithSSRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Veto As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public ov_bShortSell As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        ''' <summary>
        ''' Leaves the Strings at Nothing and ov_bShortSell at False. The Boolean is always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same as GetVetoByFundStockRequest, except that ov_bShortSell is inserted at Order 3,
        ''' which moves ProductType to Order 4. The argument list is FundCode, StockCode, Veto,
        ''' flag, ProductType.
        ''' </summary>
        Public Sub New(ByVal FundCode As String, ByVal StockCode As String, ByVal Veto As String, ByVal ov_bShortSell As Boolean, ByVal ProductType As String)
            MyBase.New
            Me.FundCode = FundCode
            Me.StockCode = StockCode
            Me.Veto = Veto
            ' ov_bShortSell is copied by value and is the only member of this body that cannot be
            ' nil.
            Me.ov_bShortSell = ov_bShortSell
            Me.ProductType = ProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVetoByFundStockWithSSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetVetoByFundStockWithSSResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetVetoByFundStockWithSSResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Veto As String
        
        ''' <summary>
        ''' Leaves GetVetoByFundStockWithSSResult at False and Veto at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape as the plain veto reply: a Boolean result and a returned Veto String. The
        ''' ov_bShortSell flag is not sent back.
        ''' </summary>
        Public Sub New(ByVal GetVetoByFundStockWithSSResult As Boolean, ByVal Veto As String)
            MyBase.New
            Me.GetVetoByFundStockWithSSResult = GetVetoByFundStockWithSSResult
            Me.Veto = Veto
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UTFComplianceCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UTFComplianceCheckRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dUnit As Double
        
        ''' <summary>
        ''' Leaves the three Strings at Nothing, v_dtValDate at #1/1/0001#, and v_dAmount and
        ''' v_dUnit at 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters in Order 0 to 5: two q-prefixed codes, a transaction code, a value date,
        ''' then two Doubles. In New(f, s, t, d, 1000.0, 50.0), amount is 1000 and unit is 50.
        ''' Swapping the two Doubles compiles and sends each under the other's name.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_sTrnCode As String, ByVal v_dtValDate As Date, ByVal v_dAmount As Double, ByVal v_dUnit As Double)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
            Me.v_qStockCode = v_qStockCode
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtValDate = v_dtValDate
            Me.v_dAmount = v_dAmount
            ' v_dUnit is the last member, at Order 5. Like v_dAmount, it is always written, even
            ' as 0.
            Me.v_dUnit = v_dUnit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UTFComplianceCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UTFComplianceCheckResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UTFComplianceCheckResult As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves UTFComplianceCheckResult at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped DataTable returned by the compliance check, kept by reference.
        ''' </summary>
        Public Sub New(ByVal UTFComplianceCheckResult As System.Data.DataTable)
            MyBase.New
            Me.UTFComplianceCheckResult = UTFComplianceCheckResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAprTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAprTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' Leaves DT at Nothing. The element is nullable, so a request built this way carries no
        ''' breach-approval rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same _FoDORDAVIOBreachAprTrnDataTable type the GetBreachAprTrn replies return,
        ''' so a table read from one of them can be passed here unchanged.
        ''' </summary>
        Public Sub New(ByVal DT As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAprTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAprTrnResponse
        
        ''' <summary>
        ''' This reply has no body members. The wrapped reply is an empty UpdateBreachAprTrnResponse
        ''' element, and the call returning is all the caller gets back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachDetailTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachDetailTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        
        ''' <summary>
        ''' Leaves DT at Nothing, sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the breach-detail table type returned by GetBreachDetailByBreachIDResponse.
        ''' </summary>
        Public Sub New(ByVal DT As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachDetailTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachDetailTrnResponse
        
        ''' <summary>
        ''' Carries no members, so the UpdateBreachDetailTrn reply returns nothing to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoTempWorkingTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoTempWorkingTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProRskMo.FoTempWorkingTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT at Nothing. This request uses the v_ prefix, while the two breach update
        ''' requests name their member DT.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the FoTempWorkingTrnDataTable type that every FoTempWorkingTrn lookup in this
        ''' namespace returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProRskMo.FoTempWorkingTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoTempWorkingTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoTempWorkingTrnResponse
        
        ''' <summary>
        ''' An empty reply with no body members. The UpdateFoTempWorkingTrn call returns nothing for
        ''' the caller to inspect.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
