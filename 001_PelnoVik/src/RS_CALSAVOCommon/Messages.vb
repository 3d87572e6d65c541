Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCommonHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public HolidayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Description As String
        
        ''' <summary>
        ''' The formatter needs a public parameterless constructor so it can create an empty
        ''' instance and then fill it from the incoming body. Until then CountryID and Description
        ''' are Nothing, and HolidayDate holds Date's default of midnight on the first day of year
        ''' 1, not the current day.
        ''' </summary>
        Public Sub New()
            ' The base type is Object, so this call only runs Object's constructor. Every field
            ' keeps its language default, and nothing here checks or normalises a value.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments come in the same order as the body members' Order values 0, 1 and 2.
        ''' New(c, d, s) puts c in the first body element, d in the second and s in the third,
        ''' whatever the caller meant them to be.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal HolidayDate As Date, ByVal Description As String)
            MyBase.New
            ' Me is needed because each parameter has the same name as its field. Without it, the
            ' line would assign the parameter to itself and leave the field Nothing, so the member
            ' would go out as an empty nil-marked element.
            Me.CountryID = CountryID
            ' HolidayDate is a Date value type and has no IsNullable setting, so it is always
            ' written. A caller that never sets it sends year 1 rather than leaving the element
            ' out.
            Me.HolidayDate = HolidayDate
            ' Description is stored exactly as passed. An empty string and Nothing are different
            ' on the wire: the first becomes an empty element, and the second an element marked
            ' nil because of IsNullable.
            Me.Description = Description
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddCommonHolidayResponse
        
        ''' <summary>
        ''' The response type has no body members, so the reply is just the AddCommonHolidayResponse
        ''' wrapper element. A caller learns only that the operation returned, and gets no count or
        ''' identifier back.
        ''' </summary>
        Public Sub New()
            ' The constructor is kept so the formatter can create this empty reply. The
            ' DebuggerStepThrough attribute on the class means the debugger steps over this
            ' constructor.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPublicHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddPublicHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public HolidayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Description As String
        
        ''' <summary>
        ''' The parameterless form is used when the body is read. CountryID, StateID and Description
        ''' start as Nothing until their elements are read, and HolidayDate starts at Date's year-1
        ''' default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This request has four members, not the three of the common-holiday request. StateID sits
        ''' at Order 1, which moves HolidayDate to 2 and Description to 3, so the two request types
        ''' must not be swapped or filled by position from the same argument list.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date, ByVal Description As String)
            MyBase.New
            ' Only references are copied into the fields here. A later change to a caller's
            ' variable does not reach the field, because strings cannot be changed in place.
            Me.CountryID = CountryID
            ' StateID keeps IsNullable, so passing Nothing still writes the element with a nil
            ' marker. The receiver sees the element present but empty, instead of missing.
            Me.StateID = StateID
            ' A Date value is copied in full, including its time part. If the time part is not
            ' midnight, it is carried along and may make the holiday differ from one stored with
            ' the same day at midnight.
            Me.HolidayDate = HolidayDate
            ' Description is the last member at Order 3. When a message is built field by field
            ' instead of through this constructor, any member left unset goes out as nil.
            Me.Description = Description
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddPublicHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddPublicHolidayResponse
        
        ''' <summary>
        ''' Like the other add replies, this wrapper has no members. Receiving it is the only result
        ''' available to the caller.
        ''' </summary>
        Public Sub New()
            ' Calling Object's constructor leaves nothing to set up, because there are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSecurityHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddSecurityHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' After the parameterless constructor, v_DT is Nothing and doneNum is 0. A message sent
        ''' without filling them carries a nil table element and the number 0.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing beyond Object's setup. The state is exactly the field
            ' defaults described above.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_DT is typed as a plain System.Data.DataTable, not as one of the typed tables in
        ''' dsCALSAVOCommon, so the contract fixes no columns for it. New(table, 5) puts the table
        ''' at Order 0 and the integer 5 at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            ' Only the reference to the table is stored. Rows added to or removed from that table
            ' after this call, and before the message is written, are included in what is sent.
            Me.v_DT = v_DT
            ' doneNum is a plain Integer with no nullability. Zero cannot be told apart from "not
            ' set", so a receiver that treats 0 as special cannot detect a value that was never
            ' filled.
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSecurityHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddSecurityHolidayResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' The response also carries an Integer named doneNum, here at Order 0 because it is the
        ''' only member. When not set, it reads back as 0.
        ''' </summary>
        Public Sub New()
            ' There are no reference fields, so after this call the reply holds only doneNum at
            ' its default of 0.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload lets the reply be built with its single value in one step. New(5) produces
        ''' a body whose only element carries 5.
        ''' </summary>
        Public Sub New(ByVal doneNum As Integer)
            MyBase.New
            ' The value is copied, because Integer is a value type. Changing the caller's variable
            ' later does not change the reply.
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePublicHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletePublicHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public HolidayDate As Date
        
        ''' <summary>
        ''' The delete request has the same three leading members as the add-public-holiday request,
        ''' CountryID, StateID and HolidayDate, but no Description. Before it is filled, the two
        ''' strings are Nothing and the date is year 1.
        ''' </summary>
        Public Sub New()
            ' The base call has no effect on these fields. The defaults stated above hold until
            ' the body is read or the other constructor runs.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order CountryID, StateID, HolidayDate matches Orders 0, 1 and 2. Because
        ''' the first two are both String, swapping them at a call site still compiles and sends the
        ''' values under each other's element names.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date)
            MyBase.New
            ' Assigning through Me stores the argument in the field of the same name. If the
            ' parameter is Nothing, the field becomes Nothing and is later written as a nil
            ' element.
            Me.CountryID = CountryID
            ' StateID is stored unchanged. This type does nothing to tie it to CountryID, so any
            ' pairing of the two goes out as given.
            Me.StateID = StateID
            ' HolidayDate is always serialised because it is a value type. Leaving it unset sends
            ' the year-1 default rather than skipping the date.
            Me.HolidayDate = HolidayDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePublicHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletePublicHolidayResponse
        
        ''' <summary>
        ''' The delete reply has no members. The wrapper element alone is returned, so there is no
        ''' count of rows affected.
        ''' </summary>
        Public Sub New()
            ' Kept so the formatter can create the empty reply.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecQuery", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecQueryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSQL As String
        
        ''' <summary>
        ''' After this constructor, v_sSQL is Nothing. Sending the request unchanged writes a nil
        ''' element at Order 0.
        ''' </summary>
        Public Sub New()
            ' The base call leaves v_sSQL at its default. No text is supplied here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload takes the single string body member. Whatever text is passed is written as
        ''' the element's content, with XML escaping applied to characters such as &lt; and &amp;.
        ''' </summary>
        Public Sub New(ByVal v_sSQL As String)
            MyBase.New
            ' The text is stored exactly as given, with no trimming, quoting or length limit
            ' applied by this type.
            Me.v_sSQL = v_sSQL
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecQueryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecQueryResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ExecQueryResult As dsCALSAVOCommon.pExecQueryDataTable
        
        ''' <summary>
        ''' A reply created through this constructor has ExecQueryResult set to Nothing, which
        ''' serialises as a nil element marked by IsNullable.
        ''' </summary>
        Public Sub New()
            ' Nothing is initialised beyond Object. The typed table field stays Nothing until it
            ' is set.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries a dsCALSAVOCommon.pExecQueryDataTable, a fixed typed table. It is not
        ''' the free-form DataTable that AddSecurityHolidayRequest accepts.
        ''' </summary>
        Public Sub New(ByVal ExecQueryResult As dsCALSAVOCommon.pExecQueryDataTable)
            MyBase.New
            ' The table is stored by reference. Rows changed after assignment and before the reply
            ' is written are included in what is sent.
            Me.ExecQueryResult = ExecQueryResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get3YrsHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get3YrsHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Year As Integer
        
        ''' <summary>
        ''' Get3YrsHolidayRequest has the same three members, in the same order and with the same
        ''' types, as GetHolidayRequest. Only the wrapper name tells the two operations apart, so
        ''' mixing up the classes sends the call to the other operation. Year starts at 0 here.
        ''' </summary>
        Public Sub New()
            ' The base call keeps Year at 0 and both strings at Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Year is an Integer, so any whole number passes. This type does not check its range: 0, a
        ''' negative number or a four-digit year are all sent as given.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer)
            MyBase.New
            ' CountryID goes to Order 0, the first element inside the Get3YrsHoliday wrapper.
            Me.CountryID = CountryID
            ' StateID goes to Order 1. Nothing is sent as a nil element rather than being left
            ' out.
            Me.StateID = StateID
            ' Year goes to Order 2 and, as a value type, is always written. With the parameterless
            ' constructor it would be 0.
            Me.Year = Year
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get3YrsHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get3YrsHolidayResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get3YrsHolidayResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The reply starts with Get3YrsHolidayResult set to Nothing. It uses the same typed table
        ''' as GetHolidayResponse and the other holiday lookups, so code that reads one can read the
        ''' others.
        ''' </summary>
        Public Sub New()
            ' The base call does not create a table. The result field stays Nothing until it is
            ' assigned.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor takes the aaDORDAVIOHolidayCalsavoDataTable that becomes the only body
        ''' element at Order 0.
        ''' </summary>
        Public Sub New(ByVal Get3YrsHolidayResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            MyBase.New
            ' The table reference is stored as is. Passing Nothing produces a nil result element
            ' rather than an empty table.
            Me.Get3YrsHolidayResult = Get3YrsHolidayResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllCurrencyRequest
        
        ''' <summary>
        ''' GetAllCurrencyRequest has no body members. The call's entire content is the
        ''' GetAllCurrency wrapper element, so only this one constructor exists.
        ''' </summary>
        Public Sub New()
            ' There are no fields to set up.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllCurrencyResult As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
        
        ''' <summary>
        ''' The result is typed as paaDORDAVIOCurrencyCalsavoLookUpDataTable, the same table
        ''' GetCurrencyLookUpResponse returns. GetCurrencyResponse uses a different table type,
        ''' aaDORDAVIOCurrencyCalsavoDataTable, so the results of the two calls are not
        ''' interchangeable.
        ''' </summary>
        Public Sub New()
            ' The result field stays Nothing after this call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the single result member at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetAllCurrencyResult As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable)
            MyBase.New
            ' The table is kept by reference, not copied.
            Me.GetAllCurrencyResult = GetAllCurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        ''' <summary>
        ''' GetCityRequest needs both a CountryID and a StateID. After this constructor both are
        ''' Nothing and would be sent as nil elements.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two parameters are both String, in body order CountryID then StateID. A call such as
        ''' New(s, c) with the arguments reversed compiles and sends each value under the other's
        ''' name.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String)
            MyBase.New
            ' CountryID fills Order 0.
            Me.CountryID = CountryID
            ' StateID fills Order 1.
            Me.StateID = StateID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCityResult As dsCALSAVOCommon.aaDORDAVIOCityCalsavoDataTable
        
        ''' <summary>
        ''' The city reply returns an aaDORDAVIOCityCalsavoDataTable at Order 0. It is Nothing until
        ''' assigned.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This is the one-step way to build a filled city reply.
        ''' </summary>
        Public Sub New(ByVal GetCityResult As dsCALSAVOCommon.aaDORDAVIOCityCalsavoDataTable)
            MyBase.New
            ' The reference is stored. Passing Nothing yields a nil result element.
            Me.GetCityResult = GetCityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommonHolidayByHol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCommonHolidayByHolRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtDate As String
        
        ''' <summary>
        ''' Unlike GetHolidayByCountryHolRequest, whose v_dtDate is a Date, this request declares
        ''' v_dtDate as a String. The caller chooses the text form of the date, and this type does
        ''' no parsing or formatting.
        ''' </summary>
        Public Sub New()
            ' Both string members are Nothing after this call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order matches the body: CountryID at Order 0, then the date text at Order
        ''' 1.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal v_dtDate As String)
            MyBase.New
            ' CountryID is stored as given.
            Me.CountryID = CountryID
            ' The date string is stored exactly as given. Two spellings of the same day reach the
            ' receiver as different text.
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommonHolidayByHolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCommonHolidayByHolResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCommonHolidayByHolResult As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
        
        ''' <summary>
        ''' This reply uses aaDORDAVIOCommonHolidayCalsavoDataTable, the same type as
        ''' GetCommonHolidayResponse, not the holiday table used by the country-and-state lookups.
        ''' </summary>
        Public Sub New()
            ' The result stays Nothing until it is assigned.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the Order 0 result.
        ''' </summary>
        Public Sub New(ByVal GetCommonHolidayByHolResult As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetCommonHolidayByHolResult = GetCommonHolidayByHolResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommonHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCommonHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        ''' <summary>
        ''' GetCommonHolidayRequest takes only CountryID, with no state or date. After this
        ''' constructor it is Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call leaves CountryID at Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single string becomes the only element inside the GetCommonHoliday wrapper.
        ''' </summary>
        Public Sub New(ByVal CountryID As String)
            MyBase.New
            ' It is stored without any check. An empty string is sent as an empty element, and
            ' Nothing as a nil element.
            Me.CountryID = CountryID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCommonHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCommonHolidayResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCommonHolidayResult As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The reply's only member is the common-holiday table, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' Nothing else is initialised.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result in one step.
        ''' </summary>
        Public Sub New(ByVal GetCommonHolidayResult As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable)
            MyBase.New
            ' The reference is copied into the field, and the table itself is not copied.
            Me.GetCommonHolidayResult = GetCommonHolidayResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanyByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCompanyByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strCompanyID As String
        
        ''' <summary>
        ''' After this constructor, v_strCompanyID is Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call has no effect on v_strCompanyID.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Even though it looks like an identifier, the company ID is carried as a String, so any
        ''' text, including leading zeros or letters, passes through unchanged.
        ''' </summary>
        Public Sub New(ByVal v_strCompanyID As String)
            MyBase.New
            ' The value is stored exactly as passed.
            Me.v_strCompanyID = v_strCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanyByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCompanyByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCompanyByIDResult As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
        
        ''' <summary>
        ''' GetCompanyByIDResponse and GetCompanyResponse share the
        ''' aaDORDAVIOCompanyCalsavoDataTable type. A lookup by ID returns the same shape of table
        ''' as the full list.
        ''' </summary>
        Public Sub New()
            ' The result starts as Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the Order 0 result.
        ''' </summary>
        Public Sub New(ByVal GetCompanyByIDResult As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetCompanyByIDResult = GetCompanyByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompany", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCompanyRequest
        
        ''' <summary>
        ''' GetCompanyRequest has no members. The wrapper element alone asks for the data, unlike
        ''' GetCompanyByIDRequest, which narrows the lookup with an ID.
        ''' </summary>
        Public Sub New()
            ' There is nothing to initialise.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCompanyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCompanyResult As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
        
        ''' <summary>
        ''' The result field is Nothing until set. It has the same table type as the by-ID reply.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the single result member.
        ''' </summary>
        Public Sub New(ByVal GetCompanyResult As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            MyBase.New
            ' The reference is stored unchanged.
            Me.GetCompanyResult = GetCompanyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCountry", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCountryRequest
        
        ''' <summary>
        ''' GetCountryRequest carries no parameters, only the GetCountry wrapper.
        ''' </summary>
        Public Sub New()
            ' No fields exist to initialise.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCountryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCountryResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCountryResult As dsCALSAVOCommon.aaDORDAVIOCountryCalsavoDataTable
        
        ''' <summary>
        ''' The reply holds an aaDORDAVIOCountryCalsavoDataTable at Order 0, which starts as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call leaves the result at Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the country table.
        ''' </summary>
        Public Sub New(ByVal GetCountryResult As dsCALSAVOCommon.aaDORDAVIOCountryCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetCountryResult = GetCountryResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' v_sCurrencyCode and v_sSelectTop both start as Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing more.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sSelectTop is a String, not an Integer, so a count such as 10 must be passed as the
        ''' text "10". The contract does not check that the text is numeric.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyCode As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' The currency code fills Order 0 exactly as given, with no change of case.
            Me.v_sCurrencyCode = v_sCurrencyCode
            ' The select-top text fills Order 1. Nothing is sent as a nil element.
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyLookUpResult As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
        
        ''' <summary>
        ''' This reply returns the same lookup table type as GetAllCurrencyResponse. It starts as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the lookup result.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyLookUpResult As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetCurrencyLookUpResult = GetCurrencyLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyRequest
        
        ''' <summary>
        ''' GetCurrencyRequest has no parameters, only the GetCurrency wrapper.
        ''' </summary>
        Public Sub New()
            ' There are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyResult As dsCALSAVOCommon.aaDORDAVIOCurrencyCalsavoDataTable
        
        ''' <summary>
        ''' The result is aaDORDAVIOCurrencyCalsavoDataTable, not the lookup table type used by the
        ''' other two currency replies.
        ''' </summary>
        Public Sub New()
            ' The result stays Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the currency table.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyResult As dsCALSAVOCommon.aaDORDAVIOCurrencyCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetCurrencyResult = GetCurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataTypes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataTypesRequest
        
        ''' <summary>
        ''' GetDataTypesRequest sends only its wrapper element.
        ''' </summary>
        Public Sub New()
            ' There is nothing to initialise.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataTypesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataTypesResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataTypesResult As dsCALSAVOCommon.aaDORDAVIODataTypeCalsavoDataTable
        
        ''' <summary>
        ''' The reply carries an aaDORDAVIODataTypeCalsavoDataTable, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the only body element.
        ''' </summary>
        Public Sub New(ByVal GetDataTypesResult As dsCALSAVOCommon.aaDORDAVIODataTypeCalsavoDataTable)
            MyBase.New
            ' The reference is stored unchanged.
            Me.GetDataTypesResult = GetDataTypesResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHolidayByCountryHol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayByCountryHolRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' CountryID starts as Nothing and v_dtDate as Date's year-1 default. Here v_dtDate is a
        ''' real Date, unlike the String of the same name in GetCommonHolidayByHolRequest.
        ''' </summary>
        Public Sub New()
            ' The base call keeps those defaults.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order is CountryID, then v_dtDate. Because their types differ, reversing
        ''' them is a compile error rather than a silent swap.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal v_dtDate As Date)
            MyBase.New
            ' CountryID fills Order 0.
            Me.CountryID = CountryID
            ' The Date, including its time part, fills Order 1 and is always written.
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHolidayByCountryHolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayByCountryHolResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHolidayByCountryHolResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The reply uses the same holiday table type as GetHolidayResponse, and it starts as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result.
        ''' </summary>
        Public Sub New(ByVal GetHolidayByCountryHolResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetHolidayByCountryHolResult = GetHolidayByCountryHolResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHolidayByCountryIDBYStateBYDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayByCountryIDBYStateBYDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' CountryID and StateID are Nothing, and v_dtDate is year 1, until the body is read or the
        ''' other constructor runs.
        ''' </summary>
        Public Sub New()
            ' The base call leaves all three at their defaults.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This has the same member order as DeletePublicHolidayRequest, country, state and then
        ''' date, but a different wrapper name, so each type targets only its own operation.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String, ByVal v_dtDate As Date)
            MyBase.New
            ' CountryID fills Order 0.
            Me.CountryID = CountryID
            ' StateID fills Order 1, and Nothing goes out as nil.
            Me.StateID = StateID
            ' v_dtDate fills Order 2 and is always sent.
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHolidayByCountryIDBYStateBYDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayByCountryIDBYStateBYDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHolidayByCountryIDBYStateBYDateResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The reply's result is the shared holiday table type, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the result.
        ''' </summary>
        Public Sub New(ByVal GetHolidayByCountryIDBYStateBYDateResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetHolidayByCountryIDBYStateBYDateResult = GetHolidayByCountryIDBYStateBYDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoliday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StateID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Year As Integer
        
        ''' <summary>
        ''' CountryID and StateID are Nothing and Year is 0. A request sent as is asks for year 0.
        ''' </summary>
        Public Sub New()
            ' The base call keeps those defaults.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are in body order. New(c, s, 2) would request Year 2, because this type
        ''' does not turn short years into full ones.
        ''' </summary>
        Public Sub New(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer)
            MyBase.New
            ' CountryID fills Order 0.
            Me.CountryID = CountryID
            ' StateID fills Order 1.
            Me.StateID = StateID
            ' Year fills Order 2 as an Integer and is always present.
            Me.Year = Year
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHolidayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHolidayResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHolidayResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The holiday table result starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the reply in one step.
        ''' </summary>
        Public Sub New(ByVal GetHolidayResult As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetHolidayResult = GetHolidayResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInternalSector", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetInternalSectorRequest
        
        ''' <summary>
        ''' GetInternalSectorRequest sends only its wrapper element.
        ''' </summary>
        Public Sub New()
            ' There are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetInternalSectorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetInternalSectorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetInternalSectorResult As dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable
        
        ''' <summary>
        ''' The reply holds an aaDORDAVIOSectorInternalCalsavoDataTable, not the KLSE sector table
        ''' the other sector calls return.
        ''' </summary>
        Public Sub New()
            ' The result stays Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the result.
        ''' </summary>
        Public Sub New(ByVal GetInternalSectorResult As dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetInternalSectorResult = GetInternalSectorResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetKLSESectorBySector", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetKLSESectorBySectorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SectorCode As String
        
        ''' <summary>
        ''' SectorCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The sector code is carried as a String. Padding and case are passed through unchanged.
        ''' </summary>
        Public Sub New(ByVal SectorCode As String)
            MyBase.New
            ' The code is stored exactly as given.
            Me.SectorCode = SectorCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetKLSESectorBySectorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetKLSESectorBySectorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetKLSESectorBySectorResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
        
        ''' <summary>
        ''' GetKLSESectorBySectorResponse, GetSectorDetailsbySectorListResponse and
        ''' GetSectorKLSEResponse all return aaDORDAVIOSectorKLSECalsavoDataTable, so one reader
        ''' handles all three.
        ''' </summary>
        Public Sub New()
            ' The result starts as Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result.
        ''' </summary>
        Public Sub New(ByVal GetKLSESectorBySectorResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetKLSESectorBySectorResult = GetKLSESectorBySectorResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpDataDynamically", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLookUpDataDynamicallyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDescription As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtraColumn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOtherCondition As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' All seven string members start as Nothing. Any left unset is written as a nil element at
        ''' its Order, from 0 to 6.
        ''' </summary>
        Public Sub New()
            ' The base call leaves all seven at Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are seven String parameters in body order: table name, code, description, extra
        ''' column, value, other condition, select top. Because they share one type, moving an
        ''' argument by one place still compiles: New(t, c, d, x, v, o, s) with d and x swapped
        ''' sends the description text under v_sExtraColumn.
        ''' </summary>
        Public Sub New(ByVal v_sTableName As String, ByVal v_sCode As String, ByVal v_sDescription As String, ByVal v_sExtraColumn As String, ByVal v_sValue As String, ByVal v_sOtherCondition As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' v_sTableName fills Order 0 exactly as passed.
            Me.v_sTableName = v_sTableName
            ' v_sCode fills Order 1.
            Me.v_sCode = v_sCode
            ' v_sDescription fills Order 2.
            Me.v_sDescription = v_sDescription
            ' v_sExtraColumn fills Order 3. Nothing is sent as nil, not as an empty string.
            Me.v_sExtraColumn = v_sExtraColumn
            ' v_sValue fills Order 4.
            Me.v_sValue = v_sValue
            ' v_sOtherCondition fills Order 5 unchanged.
            Me.v_sOtherCondition = v_sOtherCondition
            ' v_sSelectTop fills Order 6 as text, like its namesake in GetCurrencyLookUpRequest.
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpDataDynamicallyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLookUpDataDynamicallyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLookUpDataDynamicallyResult As dsCALSAVOCommon.pDynamicLookUpDataTable
        
        ''' <summary>
        ''' The reply carries a pDynamicLookUpDataTable, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the result.
        ''' </summary>
        Public Sub New(ByVal GetLookUpDataDynamicallyResult As dsCALSAVOCommon.pDynamicLookUpDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetLookUpDataDynamicallyResult = GetLookUpDataDynamicallyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPDataByClientBankNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRSPDataByClientBankNoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtClientBankNo As String
        
        ''' <summary>
        ''' v_dtClientBankNo starts as Nothing. It is declared as a String and goes out as text.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing more.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Because the member is a String, leading zeros and any separators in the value are kept
        ''' exactly.
        ''' </summary>
        Public Sub New(ByVal v_dtClientBankNo As String)
            MyBase.New
            ' The value is stored as given.
            Me.v_dtClientBankNo = v_dtClientBankNo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPDataByClientBankNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRSPDataByClientBankNoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRSPDataByClientBankNoResult As dsCALSAVOCommon.spGetRSPDataDataTable
        
        ''' <summary>
        ''' The reply returns a spGetRSPDataDataTable, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result.
        ''' </summary>
        Public Sub New(ByVal GetRSPDataByClientBankNoResult As dsCALSAVOCommon.spGetRSPDataDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetRSPDataByClientBankNoResult = GetRSPDataByClientBankNoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSectorDetailsbySectorList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSectorDetailsbySectorListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSectorList As String
        
        ''' <summary>
        ''' v_sSectorList starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The whole list travels as one String element. This type does no splitting, joining or
        ''' checking of separators.
        ''' </summary>
        Public Sub New(ByVal v_sSectorList As String)
            MyBase.New
            ' The list text is stored unchanged.
            Me.v_sSectorList = v_sSectorList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSectorDetailsbySectorListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSectorDetailsbySectorListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSectorDetailsbySectorListResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
        
        ''' <summary>
        ''' The reply uses the KLSE sector table type, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the result.
        ''' </summary>
        Public Sub New(ByVal GetSectorDetailsbySectorListResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetSectorDetailsbySectorListResult = GetSectorDetailsbySectorListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSectorKLSE", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSectorKLSERequest
        
        ''' <summary>
        ''' GetSectorKLSERequest has no members and sends only its wrapper.
        ''' </summary>
        Public Sub New()
            ' There are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSectorKLSEResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSectorKLSEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSectorKLSEResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
        
        ''' <summary>
        ''' The result is Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the KLSE sector result.
        ''' </summary>
        Public Sub New(ByVal GetSectorKLSEResult As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetSectorKLSEResult = GetSectorKLSEResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetState", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CountryID As String
        
        ''' <summary>
        ''' CountryID starts as Nothing, which would ask for states with a nil country element.
        ''' </summary>
        Public Sub New()
            ' The base call leaves CountryID unset.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single argument becomes the only element in the GetState wrapper.
        ''' </summary>
        Public Sub New(ByVal CountryID As String)
            MyBase.New
            ' It is stored as given.
            Me.CountryID = CountryID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetStateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStateResult As dsCALSAVOCommon.aaDORDAVIOStateCalsavoDataTable
        
        ''' <summary>
        ''' The reply holds an aaDORDAVIOStateCalsavoDataTable, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the result.
        ''' </summary>
        Public Sub New(ByVal GetStateResult As dsCALSAVOCommon.aaDORDAVIOStateCalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetStateResult = GetStateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOExchangeCalsavoByExchangeCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchangeCode As String
        
        ''' <summary>
        ''' v_sExchangeCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing more.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The exchange code is sent as text without changes.
        ''' </summary>
        Public Sub New(ByVal v_sExchangeCode As String)
            MyBase.New
            ' It is stored unchanged.
            Me.v_sExchangeCode = v_sExchangeCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
        
        ''' <summary>
        ''' This reply shares aaDORDAVIOExchangeCalsavoDataTable with the parameterless exchange
        ''' lookup, so a filtered result has the same shape as the full one.
        ''' </summary>
        Public Sub New()
            ' The result starts as Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable)
            MyBase.New
            ' The reference is stored.
            Me.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult = GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOExchangeCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOExchangeCalsavoRequest
        
        ''' <summary>
        ''' This request sends only its wrapper element, unlike the by-exchange-code variant, which
        ''' adds v_sExchangeCode.
        ''' </summary>
        Public Sub New()
            ' There are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaDORDAVIOExchangeCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaDORDAVIOExchangeCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaDORDAVIOExchangeCalsavoResult As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
        
        ''' <summary>
        ''' The result is the exchange table, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            ' No table is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload fills the result.
        ''' </summary>
        Public Sub New(ByVal GetaaDORDAVIOExchangeCalsavoResult As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable)
            MyBase.New
            ' The table is stored by reference.
            Me.GetaaDORDAVIOExchangeCalsavoResult = GetaaDORDAVIOExchangeCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCompany", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCompanyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
        
        ''' <summary>
        ''' After this constructor the single body member is Nothing, which is written as a nil
        ''' element at Order 0.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing further.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload takes the one body member in a single step.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            MyBase.New
            ' The reference is stored, so later edits to the passed table before sending are
            ' included in the message.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCompanyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCompanyResponse
        
        ''' <summary>
        ''' UpdateCompanyResponse has no members. The reply reports nothing beyond the fact that it
        ''' was received.
        ''' </summary>
        Public Sub New()
            ' There are no fields.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateHolidayDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateHolidayDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' After this constructor the single body member is Nothing and is sent as nil.
        ''' </summary>
        Public Sub New()
            ' The base call does nothing more.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload sets the only body member.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            MyBase.New
            ' The table reference is stored, not copied.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateHolidayDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateHolidayDescResponse
        
        ''' <summary>
        ''' UpdateHolidayDescResponse has no body, only the wrapper element.
        ''' </summary>
        Public Sub New()
            ' Kept so the formatter can create the empty reply.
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
        ''' This is the backing store for MessageText. It is read and written only through the
        ''' property, so every change goes through the notifying setter.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' This is the backing store for StackTraceText, with the same rule as messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' VB creates a hidden delegate field, PropertyChangedEvent, for this event.
        ''' RaisePropertyChanged reads that field directly, because an event cannot be invoked like
        ''' a delegate from outside its own declaration.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 puts MessageText before StackTraceText in the serialised fault, and IsNullable
        ''' writes a Nothing message as a nil element rather than dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' The stored value is returned as is, so Nothing is possible if the fault was sent
                ' with a nil element.
                Return Me.messageTextField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' MessageText sees the new value.
                Me.messageTextField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one. The literal must match the property name exactly, because a rename without
                ' this edit would tell listeners about a name that no longer exists.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places StackTraceText after MessageText. It is also nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' The stored text is returned unchanged.
                Return Me.stackTraceTextField
            End Get
            Set
                ' The value is stored first, so listeners observe the updated value.
                Me.stackTraceTextField = value
                ' This raises the event on each assignment, with a literal that must stay equal to
                ' the property name.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' This is Protected so derived types can raise notifications for their own properties. It
        ''' takes the property name as a plain string, and any string is accepted without checking.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local once. If another thread removes the last
            ' handler between the check and the call, the call still uses the captured delegate
            ' instead of hitting Nothing.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When no handler is attached, the field is Nothing and the method returns without
            ' creating event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this ServiceFault instance, and the event arguments carry the name
                ' that was passed in. All attached handlers run in the order they were added, on
                ' the caller's thread.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
