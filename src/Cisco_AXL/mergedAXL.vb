' Declares the two abstract base classes for the request and response messages of the AXL XML API,
' shaped for XmlSerializer. The XmlInclude lists name the concrete request and response classes
' the serializer must know about when a member or root is typed as one of these bases, so it can
' write and read the xsi:type of the actual class. Both bases carry the same optional sequence
' attribute. It is built from a value field and a Specified flag: the serializer checks the flag
' before emitting the attribute and sets the flag when it reads one. Option Strict Off permits
' implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Cisco_AXL

    ''' <summary>
    ''' The XmlInclude entries let the serializer map an element declared as APIResponse to one of
    ''' the listed subclasses and back. A response class missing from this list raises an
    ''' InvalidOperationException when it is serialized through the base type. XmlType places the
    ''' type in the AXL namespace, DebuggerStepThrough makes the debugger step over these members,
    ''' and DesignerCategory("code") keeps the designer from opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StandardResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLoginResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFACInfoRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCMCInfoRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListDevicePoolRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDevicePoolRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMediaResourceGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListMediaResourceGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListMediaResourceListRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMediaResourceListRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetVoiceMailPortRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListVoiceMailProfileRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListRoutePartitionRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListAARGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallManagerRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMGCPRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPilotPointRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallManagerGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetH323PhoneRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetNumDevicesRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDeviceProfileRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMOHAudioSourceRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListMOHAudioSourceRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListLocationRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLocationRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRouteFilterRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetH323GatewayRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGatewayEndpointRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListGatekeeperRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetGatekeeperRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetH323Trunk)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSIPTrunk)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPhoneRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListDeviceRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListUserByNameRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListCSSByNameRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLogoutRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceResetRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListCSSResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCSSRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByNameRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByDescriptionRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTimeScheduleRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTimePeriodRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRouteGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHuntListRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLineGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLineRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRoutePartitionRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRouteListRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransPatternRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRoutePatternRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRegionRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDialPlanRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDialPlanTagRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallPickupGroupRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCTIRoutePointRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHuntPilotRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallParkRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetServiceParameterRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDDIRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProcessNodeServiceRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProcessNodeRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListServiceParametersRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListProcessNodesByServiceRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteSQLQueryRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListRoutePlanByTypeRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListDeviceByServiceNameRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListAllProcessNodesRes))>  _
    Public MustInherit Class APIResponse

        ''' <summary>
        ''' Backing store for the sequence attribute; as a ULong it holds 0 to 18446744073709551615
        ''' and cannot be negative.
        ''' </summary>
        Private sequenceField As ULong

        ''' <summary>
        ''' Read by XmlSerializer through sequenceSpecified: when False, the sequence attribute is
        ''' left out of the XML whatever sequenceField holds.
        ''' </summary>
        Private sequenceFieldSpecified As Boolean

        ''' <summary>
        ''' Written as an XML attribute named sequence on the message element, not as a child
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sequence() As ULong
            Get
                Return Me.sequenceField
            End Get
            Set(ByVal value As ULong)
                Me.sequenceField = value
                ' Assigning any value, including 0, marks the attribute as present, so setting
                ' sequence = 0 still produces sequence="0" in the output.
                Me.sequenceFieldSpecified = True
            End Set
        End Property

        ''' <summary>
        ''' Hidden from the XML by XmlIgnore. XmlSerializer pairs it with sequence through the name
        ''' pattern member name plus Specified: it reads this property to decide whether to write
        ''' the attribute and sets it to True when it deserializes XML that carries one. Renaming
        ''' either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sequenceSpecified() As Boolean
            Get
                Return Me.sequenceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting False after a value was assigned suppresses the attribute but keeps the
                ' stored number; setting True without ever assigning a value writes sequence="0".
                Me.sequenceFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request-side counterpart of APIResponse: the listed request classes can stand in wherever an
    ''' APIRequest member or root is serialized, and any request class left off this list fails the
    ''' same way when sent through the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLineGroupReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetServiceParameterReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecuteSQLQueryReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLineReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetNumPlanPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallPickupGroupReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallPickupGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHuntPilotReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDeviceProfileReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GUIDRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRoutePartitionReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallParkReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NameAndGUIDRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHuntListReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPhoneReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceResetReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLoginReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLogoutReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListCSSByNameReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListBySearchString)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListUserByNameReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByNameReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByDescriptionReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListRoutePlanByTypeReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListProcessNodesByServiceReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRoutePatternReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListDeviceByNameAndClassReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransPatternReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListServiceParametersReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListDeviceByServiceNameReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProcessNodeServiceReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListAllProcessNodesReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMOHAudioSourceByIDAndSourceReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetNumDevicesReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMGCPReq))>  _
    Public MustInherit Class APIRequest

        ''' <summary>
        ''' Same unsigned 64-bit store as the response side, starting at 0 until assigned.
        ''' </summary>
        Private sequenceField As ULong

        ''' <summary>
        ''' Starts False, so a freshly built request carries no sequence attribute until sequence is
        ''' assigned or sequenceSpecified is set.
        ''' </summary>
        Private sequenceFieldSpecified As Boolean

        ''' <summary>
        ''' Attribute form on the request element, matching APIResponse, so a value read from one
        ''' side can be copied onto the other without conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sequence() As ULong
            Get
                Return Me.sequenceField
            End Get
            Set(ByVal value As ULong)
                Me.sequenceField = value
                ' Setting the flag here means callers only assign sequence and never need to touch
                ' sequenceSpecified for the attribute to appear.
                Me.sequenceFieldSpecified = True
            End Set
        End Property

        ''' <summary>
        ''' Same naming contract with XmlSerializer as on APIResponse; the serializer consults this
        ''' flag on write and sets it on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sequenceSpecified() As Boolean
            Get
                Return Me.sequenceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Lets a caller drop the attribute from an outgoing request, or force sequence="0"
                ' to be written, without changing sequenceField.
                Me.sequenceFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
