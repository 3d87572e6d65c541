' Declares enums that are exchanged as XML under the same schema namespace. XmlSerializer reads
' and writes them by member name, so each name is the exact text expected on the wire. A value
' arriving that no member covers makes deserialization fail. They hold no state and do not depend
' on each other.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    ''' <summary>
    ''' The last member is bracketed because Else is a Visual Basic keyword; the brackets are not
    ''' part of the name, so it serializes as Else. Values run from Agency = 0 through [Else] = 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum PartyCapacity
        
        Agency
        
        Principle
        
        AgencyCross
        
        CrossingAsAgent
        
        CrossingAsPrinciple
        
        [Else]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum SettlementInstructionsSourceTypes
        
        A
        
        O
    End Enum
    
    ''' <summary>
    ''' Member names are the exact XML text, for example Canceled with one l, so a reply spelling it
    ''' any other way would not match a member and would fail to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeDetailStatusIndicator
        
        CancelAgreed
        
        Canceled
        
        Disqualified
        
        Matched
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum TradeType
        
        Equity
        
        FixedIncome
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum ValidInvalidResponse
        
        Valid
        
        Invalid
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum YesNoIndicator
        
        Yes
        
        No
    End Enum
End Namespace
