Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS
    
    ''' <summary>
    ''' Values are tagged with SoapTypeAttribute, so they serialize under SOAP encoding in the given
    ''' schema namespace rather than through XmlTypeAttribute. No member carries a
    ''' SoapEnumAttribute, so each goes on the wire as its own name, case kept. For example, Unknown
    ''' is sent as "Unknown", and renaming a member changes the text sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Enum CmDevHttpd
        
        '''<remarks/>
        Yes
        
        '''<remarks/>
        No
        
        '''<remarks/>
        Unknown
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Enum CmDevRegStat
        
        '''<remarks/>
        Any
        
        '''<remarks/>
        Registered
        
        '''<remarks/>
        UnRegistered
        
        '''<remarks/>
        Rejected
        
        '''<remarks/>
        Unknown
    End Enum
    
End Namespace
