Option Strict Off
Option Explicit On

Namespace RS_CashService
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashHoldingByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashHoldingByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStocCode As String
        
        ''' <summary>
        ''' Leaves v_sStocCode as Nothing. Its XmlElement attribute sets IsNullable, so if the
        ''' XmlSerializer writes this message, the Nothing value goes out as an element marked nil
        ''' rather than being left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step. Nothing is checked, so an empty or Nothing stock code
        ''' reaches the service unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sStocCode As String)
            MyBase.New
            ' The parameter has the same name as the field, so the Me qualifier is what sends the
            ' value to the field. Without it the line would assign the parameter to itself and the
            ' field would stay Nothing.
            Me.v_sStocCode = v_sStocCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashHoldingByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashHoldingByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashHoldingByStockCodeResult As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing, which is also what a reader sees if the reply
        ''' carried a nil element for it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a v_LorvoVexPositionMstHstDataTable as the only body member at Order 0. The same
        ''' table type is returned by GetCashHoldingByFundGrpCode, so code that reads either reply
        ''' can share one handling path.
        ''' </summary>
        Public Sub New(ByVal GetCashHoldingByStockCodeResult As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable)
            MyBase.New
            ' Stores a reference, not a copy. Later changes to the passed table are seen through
            ' this field.
            Me.GetCashHoldingByStockCodeResult = GetCashHoldingByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashHoldingByFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashHoldingByFundGrpCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' Leaves v_sFundGrpCode as Nothing, so a caller that fills only this instance has to set
        ''' the field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the stock-code request: one string body member at Order 0, taken as given with
        ''' no trimming or validation.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String)
            MyBase.New
            ' Uses the Me qualifier because the parameter and the field share a name.
            Me.v_sFundGrpCode = v_sFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashHoldingByFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashHoldingByFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashHoldingByFundGrpCodeResult As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Leaves the result reference as Nothing. A consumer must test for Nothing before reading
        ''' rows, because an empty reply and a nil element both leave it unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the group-code lookup result in the same table type as the stock-code lookup,
        ''' again as the sole member at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetCashHoldingByFundGrpCodeResult As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable)
            MyBase.New
            ' Keeps the caller's table instance itself in the field.
            Me.GetCashHoldingByFundGrpCodeResult = GetCashHoldingByFundGrpCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMissOutMaturedCshHoldingToGenerateMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMissOutMaturedCshHoldingToGenerateMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_MaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        ''' <summary>
        ''' Leaves every field at its type default: v_iCycle 0, v_MaturityDate Date.MinValue, and
        ''' both strings Nothing. Those zero and MinValue values are sent as real values, because
        ''' value-type members carry no nil marker.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the body Order 0 to 3: cycle, maturity date, fund, stock. If the
        ''' message is rebuilt by hand, the wire order has to stay the same for a reader that
        ''' expects this sequence.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String)
            MyBase.New
            ' v_iCycle is an Integer, so any value in the Integer range passes through here.
            ' Nothing in this class limits it to a set of cycles.
            Me.v_iCycle = v_iCycle
            ' The Date is copied by value. A caller that passes Nothing for a Date gets
            ' Date.MinValue here, not an absent element.
            Me.v_MaturityDate = v_MaturityDate
            ' v_sFund and v_sStock are the only nullable members of this request. They may be
            ' Nothing, while the cycle and date always carry some value.
            Me.v_sFund = v_sFund
            Me.v_sStock = v_sStock
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMissOutMaturedCshHoldingToGenerateMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMissOutMaturedCshHoldingToGenerateMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMissOutMaturedCshHoldingToGenerateMaturityResult As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing until the reply is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable type from
        ''' DsProGenBo. It is the only body member, at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetMissOutMaturedCshHoldingToGenerateMaturityResult As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
            MyBase.New
            ' Assigns by reference, so the field and the argument name the same table.
            Me.GetMissOutMaturedCshHoldingToGenerateMaturityResult = GetMissOutMaturedCshHoldingToGenerateMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteProposeDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Leaves r_DTProposeTrn as Nothing. With IsNullable set, a request sent this way carries a
        ''' nil table element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends the propose table as the only body member. The matching response carries a table
        ''' of the same type back beside the Boolean result.
        ''' </summary>
        Public Sub New(ByVal r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            ' Keeps the caller's table reference. Whatever comes back arrives in the response's
            ' own field, so the caller must read the response to see the returned version.
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteProposeDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ExecuteProposeDealResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Leaves ExecuteProposeDealResult False and the table Nothing. A default-built response
        ''' therefore reads as an unsuccessful call with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the Boolean result and Order 1 the returned table.
        ''' ExecuteProposeDealCompletedEventArgs reads them in the reverse order: the table is
        ''' results(0) and the Boolean is results(1).
        ''' </summary>
        Public Sub New(ByVal ExecuteProposeDealResult As Boolean, ByVal r_DTProposeTrn As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            ' A Boolean member has no nil form, so the result is always present once this response
            ' is built.
            Me.ExecuteProposeDealResult = ExecuteProposeDealResult
            ' The table may be Nothing, which is allowed because the element is marked nullable.
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeUpliftProcessRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUpliftCshID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dbRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dbUnitFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_bManAccDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundcode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VarsCustodian As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCcy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dbCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dbCostSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dbGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dbExchRateSF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dbNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dbMstCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dbIntReceive As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_sTransfer As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCodeTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCodeTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAccNoTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dtAccDateTransfer As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnIDCapital As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dtDealerKeyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Leaves all 32 members at their defaults: strings Nothing, Doubles 0.0, Booleans False,
        ''' Integer 0 and Dates Date.MinValue. Value-type members are still written out, so a partly
        ''' filled request sends zeros and MinValue dates, not gaps.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all 32 body members in one call, in the same sequence as their Order values 0 to
        ''' 31. Example: the thirteenth argument, VarsCustodian, is Order 12. Swapping two arguments
        ''' of the same type, such as v_dbCostFC and v_dbCostSC, compiles cleanly but sends each
        ''' value under the other name.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByVal r_sErrMesg As String)
            MyBase.New
            ' v_sTrnCode is Order 0, the first element inside the executeUpliftProcess wrapper.
            Me.v_sTrnCode = v_sTrnCode
            ' v_sUpliftCshID is a string and nullable, so Nothing is sent as nil rather than as an
            ' empty string.
            Me.v_sUpliftCshID = v_sUpliftCshID
            Me.v_sStockCode = v_sStockCode
            ' v_dbRate and v_dbUnitFaceValue are Doubles with no nullable form. A missing rate
            ' therefore arrives as 0.0, which the service cannot tell apart from a real zero.
            Me.v_dbRate = v_dbRate
            Me.v_dbUnitFaceValue = v_dbUnitFaceValue
            ' v_bManAccDate is a Boolean at Order 5 that sits just before the v_dtAccDate value.
            ' The flag is always sent, even when the date is left at Date.MinValue.
            Me.v_bManAccDate = v_bManAccDate
            ' The three dates at Orders 6, 7 and 8 are copied by value. An unset date here is
            ' Date.MinValue, not Nothing.
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            ' v_sCPCode is Order 9 and the only string between the dates and v_iCycle.
            Me.v_sCPCode = v_sCPCode
            ' The cycle Integer sits at Order 10. Like the cycle in the missed-maturity request,
            ' it is passed on without a range check.
            Me.v_iCycle = v_iCycle
            ' Note the spelling v_sFundcode here, while the transfer variant further down is
            ' v_sFundCodeTransfer. The element name on the wire follows the field name exactly.
            Me.v_sFundcode = v_sFundcode
            ' VarsCustodian has no v_ prefix, unlike its neighbours. Its wire element is named
            ' VarsCustodian, at Order 12.
            Me.VarsCustodian = VarsCustodian
            Me.v_sSourceBankAccNo = v_sSourceBankAccNo
            ' v_sSettCcy is a nullable string at Order 14. The Doubles that follow it are not
            ' nullable.
            Me.v_sSettCcy = v_sSettCcy
            ' The six Doubles at Orders 15 to 20 are v_dbCostFC, v_dbCostSC, v_dbGrossProceed,
            ' v_dbExchRateSF, v_dbNetProceed and v_dbMstCostFC. They are copied as given and no
            ' relation between them is computed or checked here.
            Me.v_dbCostFC = v_dbCostFC
            Me.v_dbCostSC = v_dbCostSC
            Me.v_dbGrossProceed = v_dbGrossProceed
            Me.v_dbExchRateSF = v_dbExchRateSF
            Me.v_dbNetProceed = v_dbNetProceed
            Me.v_dbMstCostFC = v_dbMstCostFC
            ' v_sRemarks at Order 21 breaks the run of Doubles. v_dbIntReceive follows it at Order
            ' 22.
            Me.v_sRemarks = v_sRemarks
            Me.v_dbIntReceive = v_dbIntReceive
            ' v_sTransfer is declared Boolean despite its s prefix. It carries True or False, and
            ' assigning text to it fails at run time unless that text converts to a Boolean.
            Me.v_sTransfer = v_sTransfer
            ' The three transfer strings at Orders 24 to 26 and the transfer date at Order 27 are
            ' filled whatever v_sTransfer holds. No assignment here depends on the flag.
            Me.v_sFundCodeTransfer = v_sFundCodeTransfer
            Me.v_sCPCodeTransfer = v_sCPCodeTransfer
            Me.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            Me.v_dtAccDateTransfer = v_dtAccDateTransfer
            ' v_sTrnIDCapital, at Order 28, is a nullable string copied straight through.
            Me.v_sTrnIDCapital = v_sTrnIDCapital
            Me.v_sKeyInBy = v_sKeyInBy
            ' v_dtDealerKeyInDate is a value-type Date. An unset value is sent as Date.MinValue.
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' r_sErrMesg is sent in the request at Order 31 and returned in the response at Order
            ' 1. Whatever the caller puts here is only the outgoing copy; the service's text comes
            ' back in the response.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeUpliftProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public executeUpliftProcessResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Defaults to a False result and a Nothing error text, which is the same pair a failed
        ''' reply with no message would give.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the Boolean and Order 1 the error text.
        ''' executeUpliftProcessCompletedEventArgs stores them the other way round, with the text in
        ''' results(0) and the Boolean in results(1).
        ''' </summary>
        Public Sub New(ByVal executeUpliftProcessResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            ' The Boolean is always present. A caller should read r_sErrMesg only as added detail.
            Me.executeUpliftProcessResult = executeUpliftProcessResult
            ' The text is nullable, so Nothing and an empty string are distinct values on the
            ' wire.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashFlowTrnByBizDateNStockCurr", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashFlowTrnByBizDateNStockCurrRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrentCompanyID As String
        
        ''' <summary>
        ''' Leaves v_dtBizDate at Date.MinValue and v_iCycle at 0. Both are still sent, so an
        ''' unfilled request asks for that date and that cycle.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The five parameters follow Orders 0 to 4: stock currency, business date, cycle, fund
        ''' code and company ID.
        ''' </summary>
        Public Sub New(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String)
            MyBase.New
            ' v_sStockCurr comes first at Order 0, ahead of the date it filters with.
            Me.v_sStockCurr = v_sStockCurr
            Me.v_dtBizDate = v_dtBizDate
            Me.v_iCycle = v_iCycle
            ' sFundCode has no v_ prefix, unlike the other members. The element name on the wire
            ' is sFundCode.
            Me.sFundCode = sFundCode
            ' v_sCurrentCompanyID is the last body member, at Order 4, and is nullable.
            Me.v_sCurrentCompanyID = v_sCurrentCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashFlowTrnByBizDateNStockCurrResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashFlowTrnByBizDateNStockCurrResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashFlowTrnByBizDateNStockCurrResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        
        ''' <summary>
        ''' Leaves the cash-flow table as Nothing until a reply fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is aaDORDAVIOCashFlowTrnDataTable. The name DsProCshBo is written
        ''' without a namespace, so it resolves relative to this namespace and its imports.
        ''' </summary>
        Public Sub New(ByVal GetCashFlowTrnByBizDateNStockCurrResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable)
            MyBase.New
            ' The reference is stored, not a copy of the table.
            Me.GetCashFlowTrnByBizDateNStockCurrResult = GetCashFlowTrnByBizDateNStockCurrResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCashFlowTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCashFlowTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCshID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iSettlementLeg As Integer
        
        ''' <summary>
        ''' Leaves v_sCshID as Nothing and v_iSettlementLeg as 0. A leg of 0 is sent as a real
        ''' value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the cash ID at Order 0 and the settlement leg at Order 1. No leg range is enforced
        ''' here.
        ''' </summary>
        Public Sub New(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer)
            MyBase.New
            Me.v_sCshID = v_sCshID
            ' v_iSettlementLeg is an Integer, so fractional input is rounded when an Option Strict
            ' Off conversion supplies the argument.
            Me.v_iSettlementLeg = v_iSettlementLeg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCashFlowTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCashFlowTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateCashFlowTrnResult As Boolean
        
        ''' <summary>
        ''' Leaves UpdateCashFlowTrnResult False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply has one Boolean member at Order 0, which UpdateCashFlowTrnCompletedEventArgs
        ''' reads from results(0).
        ''' </summary>
        Public Sub New(ByVal UpdateCashFlowTrnResult As Boolean)
            MyBase.New
            Me.UpdateCashFlowTrnResult = UpdateCashFlowTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBankDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBankDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Leaves both strings Nothing. Both elements are nullable, so each can be sent as nil on
        ''' its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0, currency at Order 1. Neither is trimmed or upper-cased here.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            ' Currency is a plain string, so any text or Nothing is accepted.
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBankDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBankDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshBankDetailResult As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Leaves the bank-detail table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The returned type is _FoCshBankDetailDataTable from RS_CapitalService.DsProCshFo, the
        ''' same type that SaveFundBankDetail and SaveCapTrn send. A table read here can be passed
        ''' back to those requests without conversion.
        ''' </summary>
        Public Sub New(ByVal GetFoCshBankDetailResult As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            ' Keeps the table reference the caller supplied.
            Me.GetFoCshBankDetailResult = GetFoCshBankDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFundBankDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFundBankDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        ''' <summary>
        ''' Leaves the table and both strings Nothing, so every member of this request starts as
        ''' nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table comes first at Order 0, then fund code at Order 1 and currency code at Order
        ''' 2. Note that this request names the currency v_sCurrencyCode, while the read request
        ''' names it v_sCurrency.
        ''' </summary>
        Public Sub New(ByVal r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            MyBase.New
            ' The table reference is shared with the caller. Editing it after building the request
            ' but before sending changes what is sent.
            Me.r_DTFundBankTrn = r_DTFundBankTrn
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFundBankDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFundBankDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveFundBankDetailResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Defaults to a False result and a Nothing table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the bank-detail table beside the Boolean. The caller should take the table from
        ''' this reply, since the request's table instance is not updated by the call.
        ''' </summary>
        Public Sub New(ByVal SaveFundBankDetailResult As Boolean, ByVal r_DTFundBankTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.SaveFundBankDetailResult = SaveFundBankDetailResult
            ' The returned table may be Nothing because its element is nullable.
            Me.r_DTFundBankTrn = r_DTFundBankTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCapTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveCapTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Leaves r_DTCAPTrn as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' r_DTCAPTrn is declared as _FoCshBankDetailDataTable, the same table type the bank-detail
        ''' operations use. It is the only member of the request.
        ''' </summary>
        Public Sub New(ByVal r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            ' Stores the table by reference.
            Me.r_DTCAPTrn = r_DTCAPTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCapTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveCapTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveCapTrnResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Defaults to a False result and a Nothing table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean at Order 0, table at Order 1, the same shape as SaveFundBankDetailResponse.
        ''' </summary>
        Public Sub New(ByVal SaveCapTrnResult As Boolean, ByVal r_DTCAPTrn As RS_CapitalService.DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.SaveCapTrnResult = SaveCapTrnResult
            ' The table returned here is a separate instance from the one sent in
            ' SaveCapTrnRequest.
            Me.r_DTCAPTrn = r_DTCAPTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshReserveTrnByReserveID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshReserveTrnByReserveIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReserveID As String
        
        ''' <summary>
        ''' Leaves v_sReserveID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reserve ID is the sole key of this lookup, sent as given.
        ''' </summary>
        Public Sub New(ByVal v_sReserveID As String)
            MyBase.New
            Me.v_sReserveID = v_sReserveID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshReserveTrnByReserveIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshReserveTrnByReserveIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshReserveTrnByReserveIDResult As DsProCshBo.LorvoVexCashReservationTrnDataTable
        
        ''' <summary>
        ''' Leaves the reservation table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a LorvoVexCashReservationTrnDataTable. UpdateCshReserveTrn,
        ''' AddBatchCashReservation and ListCashReservationTrn use the same type, so a table read
        ''' here fits those calls directly.
        ''' </summary>
        Public Sub New(ByVal GetCshReserveTrnByReserveIDResult As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            MyBase.New
            Me.GetCshReserveTrnByReserveIDResult = GetCshReserveTrnByReserveIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCshReserveTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCshReserveTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing, which sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one reservation table at Order 0. The paired response has no body members, so
        ''' nothing comes back to show what changed.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            MyBase.New
            ' Shares the caller's table instance.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCshReserveTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCshReserveTrnResponse
        
        ''' <summary>
        ''' The response declares no body members, so its wrapper element is empty. The call's only
        ''' outcome visible here is whether it completes without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMasterRatioFlagForProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateMasterRatioFlagForProposeDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iRatio As Integer
        
        ''' <summary>
        ''' Leaves v_sMasterID Nothing and v_iRatio 0. The ratio is still sent as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Master ID at Order 0, ratio at Order 1. Any Integer passes as the ratio.
        ''' </summary>
        Public Sub New(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
            MyBase.New
            Me.v_sMasterID = v_sMasterID
            ' The ratio is an Integer, so a fractional value passed through an Option Strict Off
            ' conversion is rounded before it is stored.
            Me.v_iRatio = v_iRatio
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMasterRatioFlagForProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateMasterRatioFlagForProposeDealResponse
        
        ''' <summary>
        ''' The reply has no body members, like UpdateCshReserveTrnResponse, so the caller gets no
        ''' result value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_MaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtHistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Fund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Trustee As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Leaves the three Dates at Date.MinValue and the five strings at Nothing. The dates are
        ''' always sent, so an unfilled request asks for MinValue dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters map to Orders 0 to 7: company, maturity date, business date, history
        ''' date, counterparty code, fund, trustee and user.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            ' The three dates are separate values with no ordering check between them.
            Me.v_MaturityDate = v_MaturityDate
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dtHistoryDate = v_dtHistoryDate
            Me.v_CPCode = v_CPCode
            Me.v_Fund = v_Fund
            ' v_Trustee appears only in this request among the maturity downloads shown here.
            Me.v_Trustee = v_Trustee
            ' v_sUser is the last member, at Order 7.
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadMaturityResult As DsProCshBo.pBoCshDownloadMaturityDataTable
        
        ''' <summary>
        ''' Leaves the result table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is pBoCshDownloadMaturityDataTable, a different type from the omnibus and
        ''' settled-maturity results below.
        ''' </summary>
        Public Sub New(ByVal DownloadMaturityResult As DsProCshBo.pBoCshDownloadMaturityDataTable)
            MyBase.New
            ' Holds the reference supplied by the caller.
            Me.DownloadMaturityResult = DownloadMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadMaturityProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadMaturityProposeDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_MaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CurrencyCode As String
        
        ''' <summary>
        ''' Leaves v_MaturityDate at Date.MinValue and both strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Company, maturity date and currency code at Orders 0 to 2. There is no fund or
        ''' counterparty filter in this request.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            Me.v_MaturityDate = v_MaturityDate
            ' Currency is nullable, so Nothing is sent as nil rather than as an empty string.
            Me.v_CurrencyCode = v_CurrencyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadMaturityProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadMaturityProposeDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadMaturityProposeDealResult As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type, pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable,
        ''' comes from RS_JALVIVIK.DsProGenBo, not from DsProCshBo like the other maturity
        ''' downloads.
        ''' </summary>
        Public Sub New(ByVal DownloadMaturityProposeDealResult As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            MyBase.New
            ' Stores the table reference.
            Me.DownloadMaturityProposeDealResult = DownloadMaturityProposeDealResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadOmnibusMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadOmnibusMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_MaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Fund As String
        
        ''' <summary>
        ''' Leaves the maturity date at Date.MinValue and the strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Company, maturity date, counterparty code and fund at Orders 0 to 3. Unlike
        ''' DownloadMaturity, this request has no trustee, user or extra dates.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            Me.v_MaturityDate = v_MaturityDate
            Me.v_CPCode = v_CPCode
            ' v_Fund is the last member, at Order 3.
            Me.v_Fund = v_Fund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadOmnibusMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadOmnibusMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadOmnibusMaturityResult As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
        
        ''' <summary>
        ''' Leaves the omnibus result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is pBoCshDownloadOmnibusMaturityDataTable, separate from the plain
        ''' maturity result type.
        ''' </summary>
        Public Sub New(ByVal DownloadOmnibusMaturityResult As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable)
            MyBase.New
            ' The reference is kept as passed.
            Me.DownloadOmnibusMaturityResult = DownloadOmnibusMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadAllSettledMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadAllSettledMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Leaves v_dtMaturityDate at Date.MinValue and the three strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Company, maturity date, fund and user at Orders 0 to 3. Here the names use the v_s and
        ''' v_dt prefixes, unlike the other download requests.
        ''' </summary>
        Public Sub New(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String)
            MyBase.New
            Me.v_sCompanyID = v_sCompanyID
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sFund = v_sFund
            ' The user string is copied as given.
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadAllSettledMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadAllSettledMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadAllSettledMaturityResult As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
        
        ''' <summary>
        ''' Leaves the settled-maturity result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is pBoCshDownloadAllSettledMaturityTransactionDataTable.
        ''' </summary>
        Public Sub New(ByVal DownloadAllSettledMaturityResult As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable)
            MyBase.New
            ' The field and the argument refer to the same table.
            Me.DownloadAllSettledMaturityResult = DownloadAllSettledMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFoCash", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllFoCashRequest
        
        ''' <summary>
        ''' The request has no body members, so the GetAllFoCash wrapper element is sent empty.
        ''' Every call of this operation looks the same on the wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllFoCashResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllFoCashResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllFoCashResult As PelnoVik.RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is sp_GetPlacementandProposeDealDataTable from RS_CapitalService.DsProCshFo.
        ''' </summary>
        Public Sub New(ByVal GetAllFoCashResult As PelnoVik.RS_CapitalService.DsProCshFo.sp_GetPlacementandProposeDealDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetAllFoCashResult = GetAllFoCashResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadPlacement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadPlacementRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_PlaceDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Fund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_OmnibusFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Leaves v_PlaceDate at Date.MinValue, v_OmnibusFlag at 0 and the strings at Nothing. The
        ''' flag value 0 is sent as is.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters map to Orders 0 to 6: company, place date, counterparty code, fund,
        ''' omnibus flag, currency and user.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            Me.v_PlaceDate = v_PlaceDate
            Me.v_CPCode = v_CPCode
            Me.v_Fund = v_Fund
            ' v_OmnibusFlag is an Integer, not a Boolean, so values other than 0 and 1 also pass
            ' through unchanged.
            Me.v_OmnibusFlag = v_OmnibusFlag
            Me.v_sCurrency = v_sCurrency
            ' User is the last member, at Order 6.
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadPlacementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadPlacementResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadPlacementResult As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the placement result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is FoCshPositionTrnDataTable. EditPlacementRequest takes the same type, so a
        ''' table from this reply can be edited and sent back without conversion.
        ''' </summary>
        Public Sub New(ByVal DownloadPlacementResult As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            ' Keeps the reference supplied.
            Me.DownloadPlacementResult = DownloadPlacementResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCshPositionTrnByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteFoCshPositionTrnByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CashTrnID As String
        
        ''' <summary>
        ''' Leaves v_CashTrnID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The transaction ID is the only input to the delete call.
        ''' </summary>
        Public Sub New(ByVal v_CashTrnID As String)
            MyBase.New
            Me.v_CashTrnID = v_CashTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCshPositionTrnByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteFoCshPositionTrnByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteFoCshPositionTrnByIDResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries only the Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal DeleteFoCshPositionTrnByIDResult As Boolean)
            MyBase.New
            Me.DeleteFoCshPositionTrnByIDResult = DeleteFoCshPositionTrnByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelTradeFoCshPositionTrnByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CancelTradeFoCshPositionTrnByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CashTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtkeyintime As Date
        
        ''' <summary>
        ''' Leaves v_dtkeyintime at Date.MinValue, which is still sent as a real date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Transaction ID, key-in user and key-in time at Orders 0 to 2. Compared with the delete
        ''' request, this cancel request adds who keyed it in and when.
        ''' </summary>
        Public Sub New(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date)
            MyBase.New
            Me.v_CashTrnID = v_CashTrnID
            Me.v_sKeyInBy = v_sKeyInBy
            ' The time is copied by value, and no clock is read here. The caller supplies it.
            Me.v_dtkeyintime = v_dtkeyintime
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelTradeFoCshPositionTrnByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CancelTradeFoCshPositionTrnByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelTradeFoCshPositionTrnByIDResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal CancelTradeFoCshPositionTrnByIDResult As Boolean)
            MyBase.New
            Me.CancelTradeFoCshPositionTrnByIDResult = CancelTradeFoCshPositionTrnByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPlacement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EditPlacementRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one FoCshPositionTrnDataTable at Order 0, the type that DownloadPlacement returns.
        ''' </summary>
        Public Sub New(ByVal DT As PelnoVik.RS_CapitalService.DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            ' Stores the reference, so the caller's later edits before sending are included.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPlacementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EditPlacementResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EditPlacementResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0. The edited table is not returned in this reply.
        ''' </summary>
        Public Sub New(ByVal EditPlacementResult As Boolean)
            MyBase.New
            Me.EditPlacementResult = EditPlacementResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOmnibusGroupingList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetOmnibusGroupingListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_MaturityDate As Date?
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Custodian As String
        
        ''' <summary>
        ''' Leaves v_MaturityDate as Nothing. Because the member is a nullable Date, it can be sent
        ''' as nil, unlike the plain Date members in the other requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes company, an optional maturity date and custodian at Orders 0 to 2. Passing Nothing
        ''' for the date leaves it unset instead of turning it into Date.MinValue.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            ' The Date? value is copied with its HasValue state kept.
            Me.v_MaturityDate = v_MaturityDate
            Me.v_Custodian = v_Custodian
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOmnibusGroupingListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetOmnibusGroupingListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetOmnibusGroupingListResult As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
        
        ''' <summary>
        ''' Leaves the grouping result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is pBoCshOmnibusGroupSelectDataTable.
        ''' </summary>
        Public Sub New(ByVal GetOmnibusGroupingListResult As DsProCshBo.pBoCshOmnibusGroupSelectDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetOmnibusGroupingListResult = GetOmnibusGroupingListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOmnibusFundsList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetOmnibusFundsListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_MaturityDate As Date?
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Custodian As String
        
        ''' <summary>
        ''' Same defaults as the grouping request: the nullable maturity date stays Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Company, an optional maturity date and custodian, in the same order and with the same
        ''' types as GetOmnibusGroupingListRequest.
        ''' </summary>
        Public Sub New(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String)
            MyBase.New
            Me.v_CompanyID = v_CompanyID
            ' The nullable date keeps an unset state through this assignment.
            Me.v_MaturityDate = v_MaturityDate
            Me.v_Custodian = v_Custodian
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOmnibusFundsListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetOmnibusFundsListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetOmnibusFundsListResult As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
        
        ''' <summary>
        ''' Leaves the funds result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is pBoCshOmnibusFundsSelectDataTable, a separate type from the grouping
        ''' result.
        ''' </summary>
        Public Sub New(ByVal GetOmnibusFundsListResult As DsProCshBo.pBoCshOmnibusFundsSelectDataTable)
            MyBase.New
            ' Keeps the reference.
            Me.GetOmnibusFundsListResult = GetOmnibusFundsListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseCashMultipleEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseCashMultipleEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranIDPlacement As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bBackAccDatePlace As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bBackAccDateMature As Boolean
        
        ''' <summary>
        ''' Both Booleans default to False, so a default request sends two explicit False flags.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Placement transaction ID at Order 0, then the two back-date flags at Orders 1 and 2.
        ''' Swapping the two Boolean arguments compiles cleanly but exchanges their meaning on the
        ''' wire.
        ''' </summary>
        Public Sub New(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean)
            MyBase.New
            Me.v_sTranIDPlacement = v_sTranIDPlacement
            Me.v_bBackAccDatePlace = v_bBackAccDatePlace
            ' v_bBackAccDateMature is the last member, at Order 2.
            Me.v_bBackAccDateMature = v_bBackAccDateMature
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseCashMultipleEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseCashMultipleEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseCashMultipleEventResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseCashMultipleEventResult As Boolean)
            MyBase.New
            Me.ReverseCashMultipleEventResult = ReverseCashMultipleEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchPlacementReversal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchPlacementReversalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bBackDate As Boolean
        
        ''' <summary>
        ''' Leaves v_sDT as Nothing and v_bBackDate as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes an untyped System.Data.DataTable, not a generated typed table, plus one back-date
        ''' flag.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean)
            MyBase.New
            ' The table reference is stored. Its column layout is not checked here.
            Me.v_sDT = v_sDT
            Me.v_bBackDate = v_bBackDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchPlacementReversalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchPlacementReversalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public BatchPlacementReversalResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal BatchPlacementReversalResult As Boolean)
            MyBase.New
            Me.BatchPlacementReversalResult = BatchPlacementReversalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCashReservation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCashReservationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtReserveStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtReserveEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dbAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUpdateMode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReserveID As String
        
        ''' <summary>
        ''' Leaves both dates at Date.MinValue, v_dbAmount at 0.0 and the four strings at Nothing.
        ''' The amount 0.0 is sent as a real value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters map to Orders 0 to 7: fund, currency, start date, end date, remarks,
        ''' amount, update mode and reserve ID.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurr = v_sCurr
            ' The start and end dates are stored independently. Nothing here checks that the start
            ' comes before the end.
            Me.v_dtReserveStartDate = v_dtReserveStartDate
            Me.v_dtReserveEndDate = v_dtReserveEndDate
            Me.v_sRemarks = v_sRemarks
            ' The amount is a Double, copied as given. Negative or zero values are accepted by
            ' this class.
            Me.v_dbAmount = v_dbAmount
            ' v_sUpdateMode is free text. No set of allowed modes is enforced here.
            Me.v_sUpdateMode = v_sUpdateMode
            ' The reserve ID comes last, at Order 7, after the mode.
            Me.v_sReserveID = v_sReserveID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCashReservationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCashReservationResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddCashReservationResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal AddCashReservationResult As Boolean)
            MyBase.New
            Me.AddCashReservationResult = AddCashReservationResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBatchCashReservation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBatchCashReservationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable
        
        ''' <summary>
        ''' Leaves DTCashReserve as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The batch is a whole LorvoVexCashReservationTrnDataTable, the same type the
        ''' single-reservation lookups return.
        ''' </summary>
        Public Sub New(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            MyBase.New
            ' Shares the caller's table instance.
            Me.DTCashReserve = DTCashReserve
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddBatchCashReservationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddBatchCashReservationResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddBatchCashReservationResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0 for the whole batch. No result per row is returned.
        ''' </summary>
        Public Sub New(ByVal AddBatchCashReservationResult As Boolean)
            MyBase.New
            Me.AddBatchCashReservationResult = AddBatchCashReservationResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListCashReservationTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ListCashReservationTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtReserveDate As Date
        
        ''' <summary>
        ''' Leaves v_dtReserveDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0 and reserve date at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            ' A single date is sent, while AddCashReservation takes separate start and end dates.
            Me.v_dtReserveDate = v_dtReserveDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListCashReservationTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ListCashReservationTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ListCashReservationTrnResult As DsProCshBo.LorvoVexCashReservationTrnDataTable
        
        ''' <summary>
        ''' Leaves the listing result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type matches the reservation lookup and batch-add table.
        ''' </summary>
        Public Sub New(ByVal ListCashReservationTrnResult As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.ListCashReservationTrnResult = ListCashReservationTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankCharges", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBankChargesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGlobalCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dDFBankCharges As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dMaxAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCO_ID As String
        
        ''' <summary>
        ''' Leaves v_dtSettleDate at Date.MinValue, both Doubles at 0.0 and the strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters map to Orders 0 to 5: transaction code, settle date, global currency, the
        ''' default bank-charges figure, the maximum amount and the company ID.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_sGlobalCurr = v_sGlobalCurr
            ' The two Doubles are copied separately. No relation between v_dDFBankCharges and
            ' v_dMaxAmount is checked here.
            Me.v_dDFBankCharges = v_dDFBankCharges
            Me.v_dMaxAmount = v_dMaxAmount
            ' v_sCO_ID is the last member, at Order 5.
            Me.v_sCO_ID = v_sCO_ID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBankChargesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBankChargesResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBankChargesResult As DsProCshBo.sp_CalcBankChargesDataTable
        
        ''' <summary>
        ''' Leaves the charges table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is sp_CalcBankChargesDataTable, the same type UploadBankChargestoMJRequest
        ''' sends, so a computed table can be passed on unchanged.
        ''' </summary>
        Public Sub New(ByVal GetBankChargesResult As DsProCshBo.sp_CalcBankChargesDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetBankChargesResult = GetBankChargesResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadBankChargestoMJ", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadBankChargestoMJRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshBo.sp_CalcBankChargesDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGlobalCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Leaves the table and strings Nothing and the settle date at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Table at Order 0, then settle date, company, global currency and transaction code at
        ''' Orders 1 to 4. This is a different order from GetBankChargesRequest, where the
        ''' transaction code comes first.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String)
            MyBase.New
            ' The table is shared with the caller, not cloned.
            Me.v_DT = v_DT
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_sCompanyID = v_sCompanyID
            Me.v_sGlobalCurr = v_sGlobalCurr
            ' v_sTrnCode is last here, at Order 4.
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadBankChargestoMJResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadBankChargestoMJResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadBankChargestoMJResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal UploadBankChargestoMJResult As Boolean)
            MyBase.New
            Me.UploadBankChargestoMJResult = UploadBankChargestoMJResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCurrentHoldingByFundNTradeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashCurrentHoldingByFundNTradeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Leaves v_dtTradeDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0 and trade date at Order 1. GetFRXTrnListingRequest has the same
        ''' shape.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            ' The Date is copied by value.
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCurrentHoldingByFundNTradeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashCurrentHoldingByFundNTradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashCurrentHoldingByFundNTradeDateResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Leaves the holding result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is LorvoVexPositionMstHstDataTable from RS_JALVIVIK.DsProGenBo. It is not the
        ''' same class as the DsProCshBo table of the same name used by GetUpliftmentListing, so one
        ''' cannot be assigned to the other.
        ''' </summary>
        Public Sub New(ByVal GetCashCurrentHoldingByFundNTradeDateResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetCashCurrentHoldingByFundNTradeDateResult = GetCashCurrentHoldingByFundNTradeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFRXTrnListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFRXTrnListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Leaves the trade date at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code and trade date at Orders 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            ' The trade date is copied by value.
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFRXTrnListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFRXTrnListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFRXTrnListingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the listing result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProGenBo LorvoVexPositionTrnDataTable. It is a separate class from
        ''' the DsProCshBo table with the same name.
        ''' </summary>
        Public Sub New(ByVal GetFRXTrnListingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetFRXTrnListingResult = GetFRXTrnListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseFRXEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseFRXEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtRevDate As Date
        
        ''' <summary>
        ''' Leaves both dates at Date.MinValue and the table Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An untyped DataTable at Order 0, then the reversal accounting date and the reversal
        ''' date. The two Date arguments can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_dtRevAccDate = v_dtRevAccDate
            ' The dates are stored independently, with no check that they agree.
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseFRXEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseFRXEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseFRXEventResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseFRXEventResult As Boolean)
            MyBase.New
            Me.ReverseFRXEventResult = ReverseFRXEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseReverseRepoRecord", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseReverseRepoRecordRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFacilityID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bBackAccDatePlace As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_bBackAccDateMature As Boolean
        
        ''' <summary>
        ''' Leaves the two strings Nothing and the two flags False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Transaction ID and facility ID at Orders 0 and 1, then the two back-date flags. The flag
        ''' pair has the same names and order as in ReverseCashMultipleEventRequest.
        ''' </summary>
        Public Sub New(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean)
            MyBase.New
            Me.v_sTranID = v_sTranID
            Me.v_sFacilityID = v_sFacilityID
            Me.v_bBackAccDatePlace = v_bBackAccDatePlace
            ' The last flag is at Order 3.
            Me.v_bBackAccDateMature = v_bBackAccDateMature
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseReverseRepoRecordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseReverseRepoRecordResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseReverseRepoRecordResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseReverseRepoRecordResult As Boolean)
            MyBase.New
            Me.ReverseReverseRepoRecordResult = ReverseReverseRepoRecordResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseReverseBondView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseReverseBondViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_PlacementDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_MaturityDate As Date
        
        ''' <summary>
        ''' Leaves the two dates at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_qFundCode at Order 0, then the placement date and the maturity date.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
            Me.v_PlacementDate = v_PlacementDate
            ' No check is made that the maturity date is after the placement date.
            Me.v_MaturityDate = v_MaturityDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseReverseBondViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseReverseBondViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ReverseReverseBondViewResult As DsProCshBo.sp_GetReverseRepoBondViewDataTable
        
        ''' <summary>
        ''' Leaves the view result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is sp_GetReverseRepoBondViewDataTable.
        ''' </summary>
        Public Sub New(ByVal ReverseReverseBondViewResult As DsProCshBo.sp_GetReverseRepoBondViewDataTable)
            MyBase.New
            ' Stores the reference.
            Me.ReverseReverseBondViewResult = ReverseReverseBondViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseRepoCreateBBBC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseRepoCreateBBBCRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDTCol As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sPlaceDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_sMaturityDate As Date
        
        ''' <summary>
        ''' Leaves all three dates at Date.MinValue and the table and fund code at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five parameters: an untyped table at Order 0, the fund code, then the place, value and
        ''' maturity dates at Orders 2 to 4. The three Date arguments can be swapped without any
        ''' compile error.
        ''' </summary>
        Public Sub New(ByVal v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date)
            MyBase.New
            ' The table is also returned in the response at Order 1, so changes the service makes
            ' arrive in the response's own instance.
            Me.v_sDTCol = v_sDTCol
            Me.v_sqFundCode = v_sqFundCode
            Me.v_sPlaceDate = v_sPlaceDate
            Me.v_sValueDate = v_sValueDate
            ' The maturity date is last, at Order 4.
            Me.v_sMaturityDate = v_sMaturityDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseRepoCreateBBBCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseRepoCreateBBBCResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseRepoCreateBBBCResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDTCol As System.Data.DataTable
        
        ''' <summary>
        ''' Defaults to a False result and a Nothing table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean at Order 0, table at Order 1. Read the table from here, not from the request
        ''' that was sent.
        ''' </summary>
        Public Sub New(ByVal ReverseRepoCreateBBBCResult As Boolean, ByVal v_sDTCol As System.Data.DataTable)
            MyBase.New
            Me.ReverseRepoCreateBBBCResult = ReverseRepoCreateBBBCResult
            ' The returned table may be Nothing because its element is nullable.
            Me.v_sDTCol = v_sDTCol
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseRepoUpdateThreshold", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseRepoUpdateThresholdRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDTCol As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves v_sDTCol as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same untyped table parameter name as the create request. Unlike that call, no
        ''' table comes back.
        ''' </summary>
        Public Sub New(ByVal v_sDTCol As System.Data.DataTable)
            MyBase.New
            ' Stores the reference.
            Me.v_sDTCol = v_sDTCol
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseRepoUpdateThresholdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseRepoUpdateThresholdResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseRepoUpdateThresholdResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseRepoUpdateThresholdResult As Boolean)
            MyBase.New
            Me.ReverseRepoUpdateThresholdResult = ReverseRepoUpdateThresholdResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMarginByEditqEventTrxID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMarginByEditqEventTrxIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnID As String
        
        ''' <summary>
        ''' Leaves v_qTrnID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only input is v_qTrnID, at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_qTrnID As String)
            MyBase.New
            Me.v_qTrnID = v_qTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMarginByEditqEventTrxIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMarginByEditqEventTrxIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMarginByEditqEventTrxIDResult As DsProCshBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the DsProCshBo LorvoVexPositionTrnDataTable, while
        ''' GetPositionTrnByqTrnCodeqMasterID returns the DsProGenBo class of the same name. Rows
        ''' from the two calls belong to different types.
        ''' </summary>
        Public Sub New(ByVal GetMarginByEditqEventTrxIDResult As DsProCshBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetMarginByEditqEventTrxIDResult = GetMarginByEditqEventTrxIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPositionTrnByqTrnCodeqMasterID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPositionTrnByqTrnCodeqMasterIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qMasterID As String
        
        ''' <summary>
        ''' Leaves both IDs Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_qTrnID at Order 0 and v_qMasterID at Order 1. Both are strings, so swapping them
        ''' compiles without complaint.
        ''' </summary>
        Public Sub New(ByVal v_qTrnID As String, ByVal v_qMasterID As String)
            MyBase.New
            Me.v_qTrnID = v_qTrnID
            ' The master ID is copied as given.
            Me.v_qMasterID = v_qMasterID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPositionTrnByqTrnCodeqMasterIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPositionTrnByqTrnCodeqMasterIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPositionTrnByqTrnCodeqMasterIDResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result uses the fully qualified DsProGenBo LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Sub New(ByVal GetPositionTrnByqTrnCodeqMasterIDResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetPositionTrnByqTrnCodeqMasterIDResult = GetPositionTrnByqTrnCodeqMasterIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMarginByqFacilityID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMarginByqFacilityIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFacID As String
        
        ''' <summary>
        ''' Leaves v_qFacID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The facility ID is the only input. The reversal request further down names the same kind
        ''' of input v_qFacilityID.
        ''' </summary>
        Public Sub New(ByVal v_qFacID As String)
            MyBase.New
            Me.v_qFacID = v_qFacID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMarginByqFacilityIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMarginByqFacilityIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMarginByqFacilityIDResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is LorvoVexManualJournalTrnDataTable, a different table type from the other
        ''' margin lookup.
        ''' </summary>
        Public Sub New(ByVal GetMarginByqFacilityIDResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexManualJournalTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetMarginByqFacilityIDResult = GetMarginByqFacilityIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseMargin", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseMarginRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_EventID As String
        
        ''' <summary>
        ''' Leaves v_EventID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The event ID is the only input. SellBARequest also starts with a member named v_EventID.
        ''' </summary>
        Public Sub New(ByVal v_EventID As String)
            MyBase.New
            Me.v_EventID = v_EventID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseMarginResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseMarginResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseMarginResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseMarginResult As Boolean)
            MyBase.New
            Me.ReverseMarginResult = ReverseMarginResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseMarginByFacilityID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseMarginByFacilityIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFacilityID As String
        
        ''' <summary>
        ''' Leaves v_qFacilityID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The facility ID is the sole key for the reversal.
        ''' </summary>
        Public Sub New(ByVal v_qFacilityID As String)
            MyBase.New
            Me.v_qFacilityID = v_qFacilityID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseMarginByFacilityIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseMarginByFacilityIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseMarginByFacilityIDResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseMarginByFacilityIDResult As Boolean)
            MyBase.New
            Me.ReverseMarginByFacilityIDResult = ReverseMarginByFacilityIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpliftmentListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUpliftmentListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sPrematureDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sLastMaturityDate As Date
        
        ''' <summary>
        ''' Leaves both dates at Date.MinValue, despite their s prefix. Both members are declared
        ''' Date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_FundCode at Order 0, then v_sPrematureDate and v_sLastMaturityDate. Both dates are
        ''' value types and are always sent.
        ''' </summary>
        Public Sub New(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date)
            MyBase.New
            Me.v_FundCode = v_FundCode
            Me.v_sPrematureDate = v_sPrematureDate
            ' The two dates are stored without an ordering check.
            Me.v_sLastMaturityDate = v_sLastMaturityDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpliftmentListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUpliftmentListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUpliftmentListingResult As DsProCshBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Leaves the listing result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProCshBo LorvoVexPositionMstHstDataTable, a separate class from the
        ''' DsProGenBo table of the same name.
        ''' </summary>
        Public Sub New(ByVal GetUpliftmentListingResult As DsProCshBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetUpliftmentListingResult = GetUpliftmentListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionbyqEventTrxID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionbyqEventTrxIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqEventTrxID As String
        
        ''' <summary>
        ''' Leaves v_sqEventTrxID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The event transaction ID is the only input.
        ''' </summary>
        Public Sub New(ByVal v_sqEventTrxID As String)
            MyBase.New
            Me.v_sqEventTrxID = v_sqEventTrxID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionbyqEventTrxIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionbyqEventTrxIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionbyqEventTrxIDResult As DsProCshBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProCshBo LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Sub New(ByVal GetTransactionbyqEventTrxIDResult As DsProCshBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetTransactionbyqEventTrxIDResult = GetTransactionbyqEventTrxIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionbyGroupID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionbyGroupIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqEventTrxID As String
        
        ''' <summary>
        ''' Leaves the ID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The member is named v_sqEventTrxID, the same as in GetTransactionbyqEventTrxIDRequest,
        ''' even though the operation is keyed by group. The wire element keeps that name.
        ''' </summary>
        Public Sub New(ByVal v_sqEventTrxID As String)
            MyBase.New
            Me.v_sqEventTrxID = v_sqEventTrxID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionbyGroupIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionbyGroupIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionbyGroupIDResult As DsProCshBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same table type as the event-transaction lookup, so both replies can be
        ''' handled by one routine.
        ''' </summary>
        Public Sub New(ByVal GetTransactionbyGroupIDResult As DsProCshBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetTransactionbyGroupIDResult = GetTransactionbyGroupIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFacilityTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFacilityTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshBo.BoCshFacilityTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one BoCshFacilityTrnDataTable, the type that GetFacilitybyFacilityID returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)
            MyBase.New
            ' Shares the caller's table instance.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFacilityTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFacilityTrnResponse
        
        ''' <summary>
        ''' The response has no body members, so the update reports no result value, only completion
        ''' or a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFacilitybyFacilityID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFacilitybyFacilityIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqFacilityID As String
        
        ''' <summary>
        ''' Leaves v_sqFacilityID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The facility ID is the only input.
        ''' </summary>
        Public Sub New(ByVal v_sqFacilityID As String)
            MyBase.New
            Me.v_sqFacilityID = v_sqFacilityID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFacilitybyFacilityIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFacilitybyFacilityIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFacilitybyFacilityIDResult As DsProCshBo.BoCshFacilityTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a BoCshFacilityTrnDataTable that can be edited and passed to
        ''' UpdateFacilityTrnRequest without conversion.
        ''' </summary>
        Public Sub New(ByVal GetFacilitybyFacilityIDResult As DsProCshBo.BoCshFacilityTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetFacilitybyFacilityIDResult = GetFacilitybyFacilityIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshMaturityForNorrotor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshMaturityForNorrotorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_sUnitFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_sInterestRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Leaves both dates at Date.MinValue and both Doubles at 0.0. These zero and MinValue
        ''' values are sent as real values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven parameters map to Orders 0 to 6: fund, counterparty code, trade date, maturity
        ''' date, unit face value, interest rate and currency. The s-prefixed dates and numbers are
        ''' declared Date and Double.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCPCode = v_sCPCode
            Me.v_sTradeDate = v_sTradeDate
            Me.v_sMaturityDate = v_sMaturityDate
            ' The two Doubles can be swapped without a compile error, and then each value is sent
            ' under the other's name.
            Me.v_sUnitFaceValue = v_sUnitFaceValue
            Me.v_sInterestRate = v_sInterestRate
            ' Currency is the last member, at Order 6.
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshMaturityForNorrotorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshMaturityForNorrotorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshMaturityForNorrotorResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProGenBo LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Sub New(ByVal GetCshMaturityForNorrotorResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetCshMaturityForNorrotorResult = GetCshMaturityForNorrotorResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshHoldingForNorrotor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshHoldingForNorrotorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sPurchaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_sUnitFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_sRate As Double
        
        ''' <summary>
        ''' Leaves the two dates at Date.MinValue and the two Doubles at 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters map to Orders 0 to 5. Compared with the maturity request, this one uses a
        ''' purchase date in place of the trade date, names the rate v_sRate, and has no currency.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCPCode = v_sCPCode
            Me.v_sPurchaseDate = v_sPurchaseDate
            Me.v_sMaturityDate = v_sMaturityDate
            Me.v_sUnitFaceValue = v_sUnitFaceValue
            ' v_sRate is a Double, copied as given.
            Me.v_sRate = v_sRate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshHoldingForNorrotorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshHoldingForNorrotorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshHoldingForNorrotorResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Leaves the holding result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProGenBo LorvoVexPositionMstHstDataTable.
        ''' </summary>
        Public Sub New(ByVal GetCshHoldingForNorrotorResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetCshHoldingForNorrotorResult = GetCshHoldingForNorrotorResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPositionTrnbyTrnCodeFundCodeTradeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPositionTrnbyTrnCodeFundCodeTradeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sTradeDate As Date
        
        ''' <summary>
        ''' Leaves the trade date at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0, transaction code at Order 1, trade date at Order 2. The two
        ''' strings can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sTrnCode = v_sTrnCode
            ' The Date is copied by value.
            Me.v_sTradeDate = v_sTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPositionTrnbyTrnCodeFundCodeTradeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPositionTrnbyTrnCodeFundCodeTradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPositionTrnbyTrnCodeFundCodeTradeDateResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is the DsProGenBo LorvoVexPositionTrnDataTable.
        ''' GetPositionTrnbyTrnCodeFundCodeTradeDateCompletedEventArgs casts results(0) to this same
        ''' type.
        ''' </summary>
        Public Sub New(ByVal GetPositionTrnbyTrnCodeFundCodeTradeDateResult As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            ' Stores the reference.
            Me.GetPositionTrnbyTrnCodeFundCodeTradeDateResult = GetPositionTrnbyTrnCodeFundCodeTradeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SellBA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SellBARequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_EventID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sSellDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sSellRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Leaves the two dates at Date.MinValue, the rate at 0.0 and the strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six parameters map to Orders 0 to 5: event ID, sell date, sell rate, value date,
        ''' counterparty code and stock code. The two Date arguments can be swapped without a
        ''' compile error.
        ''' </summary>
        Public Sub New(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_EventID = v_EventID
            Me.v_sSellDate = v_sSellDate
            ' v_sSellRate is a Double despite its s prefix.
            Me.v_sSellRate = v_sSellRate
            Me.v_sValueDate = v_sValueDate
            Me.v_sCPCode = v_sCPCode
            ' The stock code is the last member, at Order 5.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SellBAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SellBAResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SellBAResult As Boolean
        
        ''' <summary>
        ''' Defaults the result to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' One Boolean at Order 0, which SellBACompletedEventArgs reads from results(0).
        ''' </summary>
        Public Sub New(ByVal SellBAResult As Boolean)
            MyBase.New
            Me.SellBAResult = SellBAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelCashReservation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CancelCashReservationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' Leaves the table and the message Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The request sends an untyped table plus v_sErrMsg. The message comes back in the
        ''' response, so any value set here is only the outgoing copy.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_sDT = v_sDT
            ' The message is nullable, so Nothing is sent as nil.
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CancelCashReservationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CancelCashReservationResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelCashReservationResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' Defaults to a False result and a Nothing message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean at Order 0, message at Order 1. CancelCashReservationCompletedEventArgs holds
        ''' them the other way round, with the message in results(0) and the Boolean in results(1).
        ''' </summary>
        Public Sub New(ByVal CancelCashReservationResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.CancelCashReservationResult = CancelCashReservationResult
            ' The message may come back as Nothing.
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchPlacementChecking", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchPlacementCheckingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public casePlacement As Integer
        
        ''' <summary>
        ''' Leaves the table Nothing and casePlacement 0. The value 0 is still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Untyped table at Order 0 and casePlacement at Order 1. casePlacement is an Integer, and
        ''' any value passes through here.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal casePlacement As Integer)
            MyBase.New
            Me.v_sDT = v_sDT
            ' casePlacement has no v_ prefix. Its wire element uses the name exactly as written.
            Me.casePlacement = casePlacement
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchPlacementCheckingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchPlacementCheckingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves the returned table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only reply member is the table. No Boolean is returned, so any outcome of the check
        ''' has to be read from the table's contents.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable)
            MyBase.New
            ' Stores the reference.
            Me.v_sDT = v_sDT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AMLTOMSUploadChecking", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AMLTOMSUploadCheckingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public casePlacement As Integer
        
        ''' <summary>
        ''' Same defaults as BatchPlacementCheckingRequest: Nothing table and casePlacement 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Has the same member names, types and order as BatchPlacementCheckingRequest. Only the
        ''' wrapper name differs.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal casePlacement As Integer)
            MyBase.New
            Me.v_sDT = v_sDT
            ' casePlacement is copied as given.
            Me.casePlacement = casePlacement
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AMLTOMSUploadCheckingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AMLTOMSUploadCheckingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves the returned table as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like BatchPlacementCheckingResponse, the reply is a single table with no Boolean result.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable)
            MyBase.New
            ' Stores the reference.
            Me.v_sDT = v_sDT
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetPositionTrnbyTrnCodeFundCodeTradeDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values of an asynchronous call in the order the caller put them. Here
        ''' one slot is read, results(0), which holds the position table.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the error, cancel flag and user state to AsyncCompletedEventArgs and keeps the
        ''' results array itself, without copying it. The array must have at least one element or
        ''' Result throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is the only read path for the table.
        ''' </summary>
        Public ReadOnly Property Result() As PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Get
                ' RaiseExceptionIfNecessary throws before any result is read: it raises
                ' InvalidOperationException if the call was cancelled, and a
                ' TargetInvocationException wrapping the error if one was recorded. The index
                ' below is reached only after a clean completion.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element yields Nothing for this reference type, so an absent
                ' table reads as Nothing rather than throwing.
                Return CType(Me.results(0),PelnoVik.RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SellBACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the reply values, of which only results(0), the Boolean, is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes completion state to the base class and keeps the results array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Exposes the sell outcome. The getter checks for an error or cancellation before casting.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation, so the False default below is never
                ' reported in place of a fault.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType(Nothing, Boolean) gives False, so a missing slot
                ' value reads as False rather than failing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CancelCashReservationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds two values: results(0) is the error text and results(1) is the Boolean. This is
        ''' the reverse of the response body order, where the Boolean is at Order 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the results array without copying it. It needs at least two elements for Result to
        ''' work.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads the message the service returned. It is guarded in the same way as Result, so
        ''' reading it after a fault throws instead of giving Nothing.
        ''' </summary>
        Public ReadOnly Property v_sErrMsg() As String
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is the message. A Nothing element comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the Boolean from the second slot.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is the Boolean. Example: a results array of {Nothing, True} gives
                ' v_sErrMsg as Nothing and Result as True.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetCashHoldingByStockCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the stock-code holding table in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference from the caller.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Casts slot 0 to the DsProGenBo v_LorvoVexPositionMstHstDataTable, the same type as
        ''' GetCashHoldingByStockCodeResponse.
        ''' </summary>
        Public ReadOnly Property Result() As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' A slot of another table type makes this cast throw InvalidCastException.
                Return CType(Me.results(0),PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetCashHoldingByFundGrpCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the fund-group holding table in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same table type as the stock-code variant.
        ''' </summary>
        Public ReadOnly Property Result() As PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0. A Nothing element reads as Nothing.
                Return CType(Me.results(0),PelnoVik.RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetMissOutMaturedCshHoldingToGenerateMaturityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the missed-maturity table in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is the DsProGenBo
        ''' spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable.
        ''' </summary>
        Public ReadOnly Property Result() As PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to that table type.
                Return CType(Me.results(0),PelnoVik.RS_JALVIVIK.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ExecuteProposeDealCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds two values: the returned propose table in results(0) and the Boolean in
        ''' results(1).
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference. It needs two elements.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Gives the table the service sent back. This is a different instance from the one placed
        ''' in ExecuteProposeDealRequest.
        ''' </summary>
        Public ReadOnly Property r_DTProposeTrn() As PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the table. A Nothing element reads as Nothing.
                Return CType(Me.results(0),PelnoVik.RS_CapitalService.DsProCshFo.FoCshProposeTrnDataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the Boolean outcome from the second slot.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the Boolean. Under Option Strict Off a Nothing element reads as
                ' False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class executeUpliftProcessCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the error text in results(0) and the Boolean in results(1), the reverse of the
        ''' executeUpliftProcessResponse body order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference. It needs two elements.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the service's error text.
        ''' </summary>
        Public ReadOnly Property r_sErrMesg() As String
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is cast to String, and a Nothing element stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean outcome.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is the Boolean. Example: {"", False} gives an empty message and a False
                ' result.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class executeQuickCashAdjustmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Has the same layout as the uplift event arguments: text in slot 0, Boolean in slot 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference. It needs two elements.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the message text from slot 0.
        ''' </summary>
        Public ReadOnly Property r_sErrMesg() As String
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element stays Nothing after the cast.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Boolean from slot 1.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, a Nothing element gives False here.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetCashFlowTrnByBizDateNStockCurrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the cash-flow table in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result is the same aaDORDAVIOCashFlowTrnDataTable type as
        ''' GetCashFlowTrnByBizDateNStockCurrResponse.
        ''' </summary>
        Public ReadOnly Property Result() As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0. A Nothing element reads as Nothing.
                Return CType(Me.results(0),DsProCshBo.aaDORDAVIOCashFlowTrnDataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class UpdateCashFlowTrnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the update's Boolean in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the update outcome.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element reads as False under Option Strict Off.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class BatchPlacementCheckingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned table in slot 0. There is no Boolean slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The property is named v_sDT, not Result, matching the response member it carries.
        ''' </summary>
        Public ReadOnly Property v_sDT() As System.Data.DataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to an untyped DataTable. A Nothing element reads as Nothing.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class AMLTOMSUploadCheckingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Has the same layout as the batch-placement check arguments: one table in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Exposes the returned table under the response member's name, v_sDT.
        ''' </summary>
        Public ReadOnly Property v_sDT() As System.Data.DataTable
            Get
                ' Throws on a recorded error or cancellation before indexing.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to DataTable. Any other object type in that slot makes the cast
                ' throw InvalidCastException.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
End Namespace
