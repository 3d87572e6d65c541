Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    ''' <summary>
    ''' Only these three enums are declared here. They travel by member name and are separate types
    ''' from the RS_WelneRio and RS_GarleNo copies, so Option Strict On requires explicit
    ''' conversion between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum BuySell
        
        Buy = 0
        
        Sell = 1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum CommissionSharingTypes
        
        Hard = 0
        
        Soft = 1
        
        Directed = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Public Enum FunctionOfMessage
        
        NewMessage = 0
        
        Amended = 1
        
        Cancel = 2
    End Enum
    
End Namespace
