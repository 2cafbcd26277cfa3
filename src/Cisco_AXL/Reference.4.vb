' Declares the enumerations that tell XML serialization which alternative element name a value
' carries, with each member standing for one element such as an id, a name or a uuid. For members
' with an XmlEnumAttribute, the attribute text is what gets matched and written, not the member
' name. Renaming a member of that kind in code leaves the wire format unchanged, but editing its
' attribute text does change it. IncludeInSchema set to false keeps these enums out of any
' exported schema. Option Strict Off allows late binding and implicit narrowing conversions
' throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":timeScheduleId")>  _
        timeScheduleId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":timeScheduleName")>  _
        timeScheduleName
    End Enum
    
    ''' <summary>
    ''' These three route partition choices share their member names with ItemChoiceType4 and
    ''' ItemChoiceType5, but those two have no namespace and no XmlEnumAttribute mappings, so the
    ''' types are not interchangeable. The underlying values follow declaration order:
    ''' routePartition is 0, routePartitionId is 1 and routePartitionName is 2. Reordering or
    ''' inserting members changes those numbers for any stored or cast values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartition")>  _
        routePartition
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":device")>  _
        device
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceId")>  _
        deviceId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceName")>  _
        deviceName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType3
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":gateway")>  _
        gateway
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":gatewayName")>  _
        gatewayName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeList")>  _
        routeList
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeListName")>  _
        routeListName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType4
        
        '''<remarks/>
        routePartition
        
        '''<remarks/>
        routePartitionId
        
        '''<remarks/>
        routePartitionName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType5
        
        '''<remarks/>
        routePartition
        
        '''<remarks/>
        routePartitionId
        
        '''<remarks/>
        routePartitionName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneId")>  _
        phoneId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneName")>  _
        phoneName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType8
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneId")>  _
        phoneId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneName")>  _
        phoneName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType9
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceId")>  _
        deviceId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceName")>  _
        deviceName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType4
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType5
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType8
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType10
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType13
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType10
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceId")>  _
        deviceId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceName")>  _
        deviceName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType11
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceId")>  _
        deviceId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":deviceName")>  _
        deviceName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType15
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":profileId")>  _
        profileId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":profileName")>  _
        profileName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType18
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":partitionId")>  _
        partitionId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":partitionName")>  _
        partitionName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType22
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":integerFieldName")>  _
        integerFieldName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":stringFieldName")>  _
        stringFieldName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType33
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType42
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":domainName")>  _
        domainName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType47
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":domainName")>  _
        domainName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType48
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":sourceId")>  _
        sourceId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":callManagerId")>  _
        callManagerId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":callManagerName")>  _
        callManagerName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType2
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":profileId")>  _
        profileId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":profileName")>  _
        profileName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item8ChoiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNode")>  _
        processNode
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeId")>  _
        processNodeId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeName")>  _
        processNodeName
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType15
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeId")>  _
        processNodeId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeName")>  _
        processNodeName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":service")>  _
        service
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType16
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeId")>  _
        processNodeId
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeName")>  _
        processNodeName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":service")>  _
        service
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType17
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":dialPlanName")>  _
        dialPlanName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":dialPlanUuid")>  _
        dialPlanUuid
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType18
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":dialPlanName")>  _
        dialPlanName
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":dialPlanUuid")>  _
        dialPlanUuid
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
End Namespace
