Option Strict Off
Option Explicit On

Namespace RS_Lodgement
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckIfCovenantCodeExist", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckIfCovenantCodeExistRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' Leaves CovenantCode as Nothing until it is assigned. The field carries IsNullable, so
        ''' when the XmlSerializer writes an unset request, it emits a nil CovenantCode element
        ''' inside the CheckIfCovenantCodeExist wrapper rather than dropping the element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional form for the only body member (Order 0). For code "C1", the wrapper holds one
        ''' CovenantCode element whose text is C1.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            ' Me is required because the parameter has the same name as the field. Without it, the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckIfCovenantCodeExistResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckIfCovenantCodeExistResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckIfCovenantCodeExistResult As Boolean
        
        ''' <summary>
        ''' The single Boolean body member starts as False here. A response built this way and never
        ''' assigned cannot be told apart from an explicit False. Boolean has no IsNullable marking,
        ''' so a value is always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the service's Boolean answer, which travels inside the
        ''' CheckIfCovenantCodeExistResponse wrapper under an element named after this field.
        ''' </summary>
        Public Sub New(ByVal CheckIfCovenantCodeExistResult As Boolean)
            MyBase.New
            Me.CheckIfCovenantCodeExistResult = CheckIfCovenantCodeExistResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_Delete", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_DeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Level As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public EffectiveDate As Date
        
        ''' <summary>
        ''' Level starts at 0 and EffectiveDate at Date.MinValue. Both are value types, so they are
        ''' always serialized, and a caller who forgets to set them sends those defaults instead of
        ''' omitting the elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Body order follows the Order values 0, 1, 2. For ("C1", 3, d), the wrapper carries
        ''' CovenantCode C1, then Level 3, then EffectiveDate d. Field names double as element
        ''' names, so renaming a field changes what the service receives.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String, ByVal Level As Short, ByVal EffectiveDate As Date)
            MyBase.New
            Me.CovenantCode = CovenantCode
            Me.Level = Level
            Me.EffectiveDate = EffectiveDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_DeleteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_DeleteResponse
        
        ''' <summary>
        ''' No body members are declared, so this reply is only an empty
        ''' Lod_CovenantBreakdown_DeleteResponse wrapper. Getting it back means the call returned,
        ''' and it carries no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_GetByCovenant", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_GetByCovenantRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' Same shape as the existence-check request: one nullable CovenantCode, Nothing until set
        ''' and then written as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the sole body member. The result arrives separately in
        ''' Lod_CovenantBreakdown_GetByCovenantResponse.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_GetByCovenantResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_GetByCovenantResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_CovenantBreakdown_GetByCovenantResult As DsProAgyBo.Lod_CovenantBreakdownDataTable
        
        ''' <summary>
        ''' The result field starts as Nothing. Because it is marked IsNullable, a nil element sent
        ''' back by the service also deserializes to Nothing, so callers should test it before use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a Lod_CovenantBreakdownDataTable for the reply. The instance passed in is stored
        ''' as is, with no copy taken here.
        ''' </summary>
        Public Sub New(ByVal Lod_CovenantBreakdown_GetByCovenantResult As DsProAgyBo.Lod_CovenantBreakdownDataTable)
            MyBase.New
            Me.Lod_CovenantBreakdown_GetByCovenantResult = Lod_CovenantBreakdown_GetByCovenantResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_GetByLevel", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_GetByLevelRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public level As Short
        
        ''' <summary>
        ''' CovenantCode starts as Nothing and level as 0. The element is spelled level in lower
        ''' case here, while the delete request uses Level. XML names are case-sensitive, so each
        ''' contract must keep its own spelling.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is CovenantCode and Order 1 is level. For ("C1", 2), the wrapper carries
        ''' CovenantCode C1 followed by level 2.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String, ByVal level As Short)
            MyBase.New
            Me.CovenantCode = CovenantCode
            ' VB names are case-insensitive, so the parameter level hides the field level, and Me
            ' is what makes this line write the field.
            Me.level = level
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_GetByLevelResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_GetByLevelResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_CovenantBreakdown_GetByLevelResult As DsProAgyBo.Lod_CovenantBreakdownDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element returned by the service leaves it Nothing as
        ''' well.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the same table type as the GetByCovenant reply, so code that reads one result can
        ''' read the other.
        ''' </summary>
        Public Sub New(ByVal Lod_CovenantBreakdown_GetByLevelResult As DsProAgyBo.Lod_CovenantBreakdownDataTable)
            MyBase.New
            Me.Lod_CovenantBreakdown_GetByLevelResult = Lod_CovenantBreakdown_GetByLevelResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_Update", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_UpdateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As DsProAgyBo.Lod_CovenantBreakdownDataTable
        
        ''' <summary>
        ''' The single body member, data, starts as Nothing. Sent unset, it becomes a nil element in
        ''' the Lod_CovenantBreakdown_Update wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The whole table is serialized into the body. Whatever the table holds at send time is
        ''' what goes out, not its state when this constructor ran.
        ''' </summary>
        Public Sub New(ByVal data As DsProAgyBo.Lod_CovenantBreakdownDataTable)
            MyBase.New
            ' Me is needed because the parameter data shadows the field data.
            Me.data = data
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantBreakdown_UpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantBreakdown_UpdateResponse
        
        ''' <summary>
        ''' An empty wrapper with no body members; the update reply returns nothing to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_Delete", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_DeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' One nullable CovenantCode, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional form for the single body member of the Lod_Covenants_Delete wrapper.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_DeleteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_DeleteResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no fields; completion of the call is all it conveys.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_GetByFilter", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_GetByFilterRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovBusinessCode As String
        
        ''' <summary>
        ''' Both String members start as Nothing and carry IsNullable. If left unset, each is
        ''' written as a nil element, CovenantCode first (Order 0) and CovBusinessCode second (Order
        ''' 1).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String, so passing them in swapped order still compiles and silently
        ''' sends each value under the other's element name.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String, ByVal CovBusinessCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
            Me.CovBusinessCode = CovBusinessCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_GetByFilterResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_GetByFilterResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_Covenants_GetByFilterResult As DsProAgyBo.Lod_CovenantsDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element from the service keeps it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a Lod_CovenantsDataTable, a different table type from the covenant breakdown
        ''' replies.
        ''' </summary>
        Public Sub New(ByVal Lod_Covenants_GetByFilterResult As DsProAgyBo.Lod_CovenantsDataTable)
            MyBase.New
            Me.Lod_Covenants_GetByFilterResult = Lod_Covenants_GetByFilterResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_Update", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_UpdateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As DsProAgyBo.Lod_CovenantsDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public isInsert As Boolean
        
        ''' <summary>
        ''' data starts as Nothing and isInsert as False. A caller using this constructor without
        ''' setting isInsert therefore always sends False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' data is Order 0 and isInsert is Order 1. For (table, True), the wrapper carries the
        ''' serialized table followed by isInsert true.
        ''' </summary>
        Public Sub New(ByVal data As DsProAgyBo.Lod_CovenantsDataTable, ByVal isInsert As Boolean)
            MyBase.New
            Me.data = data
            Me.isInsert = isInsert
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Covenants_UpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Covenants_UpdateResponse
        
        ''' <summary>
        ''' No body members, so the reply is an empty Lod_Covenants_UpdateResponse wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_Delete", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_DeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AgentCode As String
        
        ''' <summary>
        ''' Both String members start as Nothing and are sent as nil elements if left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is CovenantCode then AgentCode. Both are String, so a swapped call compiles and
        ''' sends the agent value as the covenant code.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String, ByVal AgentCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
            Me.AgentCode = AgentCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_DeleteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_DeleteResponse
        
        ''' <summary>
        ''' Empty reply wrapper; nothing to read back from the mapping delete.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_GetByCovenant", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_GetByCovenantRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' One nullable CovenantCode, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the lookup key for the mapping query, whose rows come back in
        ''' Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_GetByCovenantResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_CovenantsAdvisorRefMapping_GetByCovenantResult As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element from the service leaves it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a Lod_CovenantsAdvisorRefMappingDataTable, the same type that
        ''' Lod_CovenantsAdvisorRefMapping_UpdateRequest sends, so a fetched table can be passed
        ''' straight back to the update request.
        ''' </summary>
        Public Sub New(ByVal Lod_CovenantsAdvisorRefMapping_GetByCovenantResult As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable)
            MyBase.New
            Me.Lod_CovenantsAdvisorRefMapping_GetByCovenantResult = Lod_CovenantsAdvisorRefMapping_GetByCovenantResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_Update", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_UpdateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable
        
        ''' <summary>
        ''' data starts as Nothing and is written as a nil element if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the mapping table whole; its contents at send time are what gets serialized.
        ''' </summary>
        Public Sub New(ByVal data As DsProAgyBo.Lod_CovenantsAdvisorRefMappingDataTable)
            MyBase.New
            Me.data = data
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_CovenantsAdvisorRefMapping_UpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_CovenantsAdvisorRefMapping_UpdateResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_HORetentionContractCalsavo_GetByCovenant", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_HORetentionContractCalsavo_GetByCovenantRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' One nullable CovenantCode, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single body member of the Lod_HORetentionContractCalsavo_GetByCovenant
        ''' wrapper.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_HORetentionContractCalsavo_GetByCovenantResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_HORetentionContractCalsavo_GetByCovenantResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_HORetentionContractCalsavo_GetByCovenantResult As DsProAgyBo.Lod_HORetentionContractCalsavoDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element from the service keeps it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a Lod_HORetentionContractCalsavoDataTable. No request in this namespace sends
        ''' this table type.
        ''' </summary>
        Public Sub New(ByVal Lod_HORetentionContractCalsavo_GetByCovenantResult As DsProAgyBo.Lod_HORetentionContractCalsavoDataTable)
            MyBase.New
            Me.Lod_HORetentionContractCalsavo_GetByCovenantResult = Lod_HORetentionContractCalsavo_GetByCovenantResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_InsertAgentMasterSpecialCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_InsertAgentMasterSpecialCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CovenantCode As String
        
        ''' <summary>
        ''' One nullable CovenantCode. This request is an insert that takes only a code and returns
        ''' no data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The code is the only input carried by the Lod_InsertAgentMasterSpecialCalsavo wrapper.
        ''' </summary>
        Public Sub New(ByVal CovenantCode As String)
            MyBase.New
            Me.CovenantCode = CovenantCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_InsertAgentMasterSpecialCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_InsertAgentMasterSpecialCalsavoResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_Delete", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_DeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public agentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public accPolicyNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductCode As String
        
        ''' <summary>
        ''' All three members are String with IsNullable, and they start as Nothing. The third
        ''' element is spelled ProductCode here but productCode in Lod_Main_GetRequest, and each
        ''' contract must keep its own case.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is agentCode, accPolicyNo, ProductCode. Because all three are String, any
        ''' reordering at the call site compiles and sends values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal ProductCode As String)
            MyBase.New
            ' VB's case-insensitivity means agentCode the parameter hides agentCode the field, so
            ' Me is required here.
            Me.agentCode = agentCode
            Me.accPolicyNo = accPolicyNo
            Me.ProductCode = ProductCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_DeleteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_DeleteResponse
        
        ''' <summary>
        ''' Empty reply wrapper; the delete returns nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_Get", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_GetRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public agentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public accPolicyNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public productCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public lodgeDateFrom As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public lodgeDateTo As Date
        
        ''' <summary>
        ''' The three String members start as Nothing, and lodgeDateFrom and lodgeDateTo start as
        ''' Date.MinValue. The dates are value types and are always sent, so unset dates go out as
        ''' Date.MinValue rather than being omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Body order follows Order 0 to 4: agentCode, accPolicyNo, productCode, lodgeDateFrom,
        ''' lodgeDateTo. The first three are String and the last two are Date, so a swap within
        ''' either group compiles unnoticed.
        ''' </summary>
        Public Sub New(ByVal agentCode As String, ByVal accPolicyNo As String, ByVal productCode As String, ByVal lodgeDateFrom As Date, ByVal lodgeDateTo As Date)
            MyBase.New
            Me.agentCode = agentCode
            Me.accPolicyNo = accPolicyNo
            Me.productCode = productCode
            Me.lodgeDateFrom = lodgeDateFrom
            Me.lodgeDateTo = lodgeDateTo
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_GetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_GetResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_Main_GetResult As DsProAgyBo.Lod_MainDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element from the service leaves it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a Lod_MainDataTable, the same type that Lod_Main_InsertRequest sends.
        ''' </summary>
        Public Sub New(ByVal Lod_Main_GetResult As DsProAgyBo.Lod_MainDataTable)
            MyBase.New
            Me.Lod_Main_GetResult = Lod_Main_GetResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_Insert", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_InsertRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As DsProAgyBo.Lod_MainDataTable
        
        ''' <summary>
        ''' data starts as Nothing and is written as a nil element if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the Lod_MainDataTable to insert. It is serialized as it stands when the call is
        ''' made.
        ''' </summary>
        Public Sub New(ByVal data As DsProAgyBo.Lod_MainDataTable)
            MyBase.New
            Me.data = data
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_Main_InsertResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_Main_InsertResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_TranUpload_Get", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_TranUpload_GetRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public KeyInDateFrom As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public KeyInDateTo As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public accPolicyNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public agentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public productCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public status As String
        
        ''' <summary>
        ''' Seven members. KeyInDateFrom and KeyInDateTo start as Date.MinValue and are always sent,
        ''' while the five String filters start as Nothing and go out as nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order puts the two dates first (0 and 1), then accPolicyNo, agentCode, fundCode,
        ''' productCode and status (2 to 6). The five strings share one type, so a misordered call
        ''' compiles and sends, say, a fund code under agentCode.
        ''' </summary>
        Public Sub New(ByVal KeyInDateFrom As Date, ByVal KeyInDateTo As Date, ByVal accPolicyNo As String, ByVal agentCode As String, ByVal fundCode As String, ByVal productCode As String, ByVal status As String)
            MyBase.New
            Me.KeyInDateFrom = KeyInDateFrom
            Me.KeyInDateTo = KeyInDateTo
            Me.accPolicyNo = accPolicyNo
            Me.agentCode = agentCode
            Me.fundCode = fundCode
            Me.productCode = productCode
            Me.status = status
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_TranUpload_GetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_TranUpload_GetResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Lod_TranUpload_GetResult As DsProAgyBo.pvGetLodTranUploadPaidStatusDataTable
        
        ''' <summary>
        ''' Result starts as Nothing, and a nil element from the service keeps it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply type here is pvGetLodTranUploadPaidStatusDataTable, not the
        ''' Lod_TranUploadDataTable that the update request sends. Results from this query cannot be
        ''' handed straight to Lod_TranUpload_UpdateRequest.
        ''' </summary>
        Public Sub New(ByVal Lod_TranUpload_GetResult As DsProAgyBo.pvGetLodTranUploadPaidStatusDataTable)
            MyBase.New
            Me.Lod_TranUpload_GetResult = Lod_TranUpload_GetResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_TranUpload_Update", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_TranUpload_UpdateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public data As DsProAgyBo.Lod_TranUploadDataTable
        
        ''' <summary>
        ''' data starts as Nothing and is written as a nil element if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a Lod_TranUploadDataTable whole; its state at send time is what is serialized.
        ''' </summary>
        Public Sub New(ByVal data As DsProAgyBo.Lod_TranUploadDataTable)
            MyBase.New
            Me.data = data
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Lod_TranUpload_UpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Lod_TranUpload_UpdateResponse
        
        ''' <summary>
        ''' Empty reply wrapper with no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for MessageText. ServiceFault carries a fault's message and stack trace
        ''' text, and its XmlType namespace must match the one the service writes so the
        ''' XmlSerializer can bind the elements.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing field for StackTraceText, read and written only through that property.
        ''' </summary>
        Private stackTraceTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, which is Nothing when the element was nil or absent.
                Return Me.messageTextField
            End Get
            Set
                ' Stores first so that any PropertyChanged handler already sees the new value when
                ' it runs.
                Me.messageTextField = value
                ' Raised on every assignment, even when the value is unchanged. The string must
                ' match the property name exactly, or listeners keyed on MessageText will miss the
                ' change.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack trace text, which is Nothing when nil or absent.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stored before notifying, for the same reason as MessageText.
                Me.stackTraceTextField = value
                ' The name passed must stay in step with the property name if either is renamed.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can raise notifications for properties they add, as both
        ''' setters here do.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list to a local before testing it. A handler removed between the
            ' test and the call then cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without raising
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as the sender and the given name as the changed property, calling
                ' every attached handler in turn.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
