Namespace Cisco_AXL
''' <summary>
''' XmlSerializer writes and reads the XmlEnum text of each member, not the member name. Members can
''' therefore be renamed, but the quoted strings must match the service text exactly, including
''' spaces and case.
''' </summary>
<System.SerializableAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>
Public Enum XAuthenticationMode
    <System.Xml.Serialization.XmlEnumAttribute("By Authentication String")> ByAuthenticationString
    <System.Xml.Serialization.XmlEnumAttribute("By Null String")> ByNullString
    ''' <summary>
    ''' An incoming value that matches none of these strings makes XmlSerializer fail when it
    ''' deserializes.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("By Existing Certificate (precedence to LSC)")> ByExistingCertificateprecedencetoLSC
    <System.Xml.Serialization.XmlEnumAttribute("By Existing Certificate (precedence to MIC)")> ByExistingCertificateprecedencetoMIC
End Enum
<System.SerializableAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>
Public Enum XAutoAnswer
    <System.Xml.Serialization.XmlEnumAttribute("Auto Answer Off")> AutoAnswerOff
    <System.Xml.Serialization.XmlEnumAttribute("Auto Answer with Headset")> AutoAnswerwithHeadset
    <System.Xml.Serialization.XmlEnumAttribute("Auto Answer with Speakerphone")> AutoAnswerwithSpeakerphone
End Enum
''' <summary>
''' Each text names an unqualified element: the part before the colon is empty. Unlike the enums
''' above, this one has no XmlType attribute, so its type name and namespace follow XmlSerializer
''' defaults.
''' </summary>
Public Enum ItemsChoiceType_GetHuntListReq
    ''' <summary>
    ''' The member is named pattern but maps to the name element, so choosing pattern writes a name
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute(":name")> pattern
    <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")> routeFilterId
    <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")> routeFilterName
    <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")> routePartitionId
    <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")> routePartitionName
    <System.Xml.Serialization.XmlEnumAttribute(":uuid")> uuid
End Enum
Public Enum ItemsChoiceType_GetLineGroupReq
    ''' <summary>
    ''' As in the hunt list enum, the pattern member stands for the name element.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute(":name")> pattern
    <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")> routeFilterId
    <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")> routeFilterName
    <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")> routePartitionId
    <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")> routePartitionName
    <System.Xml.Serialization.XmlEnumAttribute(":uuid")> uuid
End Enum
End Namespace
