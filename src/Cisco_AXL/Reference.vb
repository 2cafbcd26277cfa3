' Defines a SOAP client for the AXL API service, plus the request, response and
' completion-argument types that its calls exchange as XML. The client class inherits
' SoapHttpClientProtocol, which supplies the HTTP transport and XML serialization. Its XmlInclude
' list tells the serializer which extra types may appear in message bodies: the APIRequest and
' APIResponse families, Errors, and the X-prefixed types. Request classes hold plain backing
' fields exposed through properties, and their XML attributes fix element names, forms and
' defaults. Each completion-argument class keeps the object array from an asynchronous call and,
' through Result, either rethrows the failure or casts element 0 to the typed response.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Errors)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XDisplayInstance)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XTrunkInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNumPlan)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XServiceDependency)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XRuleInstance)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XRuleError)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AXLAPIBinding", [Namespace]:="http://www.cisco.com/AXLAPIService")>  _
    Partial Public Class AXLAPIService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds a SendOrPostCallback, the delegate type that SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted accept, so work stored here can be run back on the
        ''' thread that started an operation. The field starts as Nothing until something assigns
        ''' it. The numbered fields that follow have the same type and the same starting value.
        ''' </summary>
        Private operationCompleted1 As System.Threading.SendOrPostCallback
        
        Private operationCompleted2 As System.Threading.SendOrPostCallback
        
        Private operationCompleted3 As System.Threading.SendOrPostCallback
        
        Private operationCompleted4 As System.Threading.SendOrPostCallback
        
        Private operationCompleted5 As System.Threading.SendOrPostCallback
        
        Private operationCompleted6 As System.Threading.SendOrPostCallback
        
        Private operationCompleted7 As System.Threading.SendOrPostCallback
        
        Private operationCompleted8 As System.Threading.SendOrPostCallback
        
        Private operationCompleted9 As System.Threading.SendOrPostCallback
        
        Private operationCompleted10 As System.Threading.SendOrPostCallback
        
        Private operationCompleted11 As System.Threading.SendOrPostCallback
        
        Private operationCompleted12 As System.Threading.SendOrPostCallback
        
        Private operationCompleted13 As System.Threading.SendOrPostCallback
        
        Private operationCompleted14 As System.Threading.SendOrPostCallback
        
        Private operationCompleted15 As System.Threading.SendOrPostCallback
        
        Private operationCompleted16 As System.Threading.SendOrPostCallback
        
        Private operationCompleted17 As System.Threading.SendOrPostCallback
        
        Private operationCompleted18 As System.Threading.SendOrPostCallback
        
        Private operationCompleted19 As System.Threading.SendOrPostCallback
        
        Private operationCompleted20 As System.Threading.SendOrPostCallback
        
        Private operationCompleted21 As System.Threading.SendOrPostCallback
        
        Private operationCompleted22 As System.Threading.SendOrPostCallback
        
        Private operationCompleted23 As System.Threading.SendOrPostCallback
        
        Private operationCompleted24 As System.Threading.SendOrPostCallback
        
        Private operationCompleted25 As System.Threading.SendOrPostCallback
        
        Private operationCompleted26 As System.Threading.SendOrPostCallback
        
        Private operationCompleted27 As System.Threading.SendOrPostCallback
        
        Private operationCompleted28 As System.Threading.SendOrPostCallback
        
        Private operationCompleted29 As System.Threading.SendOrPostCallback
        
        Private operationCompleted30 As System.Threading.SendOrPostCallback
        
        Private operationCompleted31 As System.Threading.SendOrPostCallback
        
        Private operationCompleted32 As System.Threading.SendOrPostCallback
        
        Private operationCompleted33 As System.Threading.SendOrPostCallback
        
        Private operationCompleted34 As System.Threading.SendOrPostCallback
        
        Private operationCompleted35 As System.Threading.SendOrPostCallback
        
        Private operationCompleted36 As System.Threading.SendOrPostCallback
        
        Private operationCompleted37 As System.Threading.SendOrPostCallback
        
        Private operationCompleted38 As System.Threading.SendOrPostCallback
        
        Private operationCompleted39 As System.Threading.SendOrPostCallback
        
        Private operationCompleted40 As System.Threading.SendOrPostCallback
        
        Private operationCompleted41 As System.Threading.SendOrPostCallback
        
        Private operationCompleted42 As System.Threading.SendOrPostCallback
        
        Private operationCompleted43 As System.Threading.SendOrPostCallback
        
        Private operationCompleted44 As System.Threading.SendOrPostCallback
        
        Private operationCompleted45 As System.Threading.SendOrPostCallback
        
        Private operationCompleted46 As System.Threading.SendOrPostCallback
        
        Private operationCompleted47 As System.Threading.SendOrPostCallback
        
        Private operationCompleted48 As System.Threading.SendOrPostCallback
        
        Private operationCompleted49 As System.Threading.SendOrPostCallback
        
        Private operationCompleted50 As System.Threading.SendOrPostCallback
        
        Private operationCompleted51 As System.Threading.SendOrPostCallback
        
        Private operationCompleted52 As System.Threading.SendOrPostCallback
        
        Private operationCompleted53 As System.Threading.SendOrPostCallback
        
        Private operationCompleted54 As System.Threading.SendOrPostCallback
        
        Private operationCompleted55 As System.Threading.SendOrPostCallback
        
        Private operationCompleted56 As System.Threading.SendOrPostCallback
        
        Private operationCompleted57 As System.Threading.SendOrPostCallback
        
        Private operationCompleted58 As System.Threading.SendOrPostCallback
        
        Private operationCompleted59 As System.Threading.SendOrPostCallback
        
        Private operationCompleted60 As System.Threading.SendOrPostCallback
        
        Private operationCompleted61 As System.Threading.SendOrPostCallback
        
        Private operationCompleted62 As System.Threading.SendOrPostCallback
        
        Private operationCompleted63 As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts as False, as every Boolean field does until it is assigned.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' These events follow the .NET event-based asynchronous pattern, and each declares its own
        ''' handler delegate type. If no handler is attached, RaiseEvent on the event does nothing
        ''' in Visual Basic, so raising a completion that nobody listens to needs no null check.
        ''' </summary>
        Public Event getPhoneCompleted As getPhoneCompletedEventHandler
        
        Public Event doDeviceLoginCompleted As doDeviceLoginCompletedEventHandler
        
        Public Event doDeviceLogoutCompleted As doDeviceLogoutCompletedEventHandler
        
        Public Event doDeviceResetCompleted As doDeviceResetCompletedEventHandler
        
        Public Event getLineCompleted As getLineCompletedEventHandler
        
        Public Event getUserCompleted As getUserCompletedEventHandler
        
        Public Event getDeviceProfileCompleted As getDeviceProfileCompletedEventHandler
        
        Public Event getRoutePartitionCompleted As getRoutePartitionCompletedEventHandler
        
        Public Event getCSSCompleted As getCSSCompletedEventHandler
        
        Public Event getTransPatternCompleted As getTransPatternCompletedEventHandler
        
        Public Event getRoutePatternCompleted As getRoutePatternCompletedEventHandler
        
        Public Event getHuntPilotCompleted As getHuntPilotCompletedEventHandler
        
        Public Event getLineGroupCompleted As getLineGroupCompletedEventHandler
        
        Public Event getRouteGroupCompleted As getRouteGroupCompletedEventHandler
        
        Public Event getRouteListCompleted As getRouteListCompletedEventHandler
        
        Public Event getCTIRoutePointCompleted As getCTIRoutePointCompletedEventHandler
        
        Public Event getDialPlanCompleted As getDialPlanCompletedEventHandler
        
        Public Event getDialPlanTagCompleted As getDialPlanTagCompletedEventHandler
        
        Public Event getCallParkCompleted As getCallParkCompletedEventHandler
        
        Public Event getCallPickupGroupCompleted As getCallPickupGroupCompletedEventHandler
        
        Public Event getDDICompleted As getDDICompletedEventHandler
        
        Public Event listPhoneByNameCompleted As listPhoneByNameCompletedEventHandler
        
        Public Event listPhoneByDescriptionCompleted As listPhoneByDescriptionCompletedEventHandler
        
        Public Event listUserByNameCompleted As listUserByNameCompletedEventHandler
        
        Public Event listRoutePlanByTypeCompleted As listRoutePlanByTypeCompletedEventHandler
        
        Public Event getNumDevicesCompleted As getNumDevicesCompletedEventHandler
        
        Public Event listServiceParametersCompleted As listServiceParametersCompletedEventHandler
        
        Public Event listCSSByNameCompleted As listCSSByNameCompletedEventHandler
        
        Public Event getDevicePoolCompleted As getDevicePoolCompletedEventHandler
        
        Public Event getCallManagerGroupCompleted As getCallManagerGroupCompletedEventHandler
        
        Public Event getVoiceMailPortCompleted As getVoiceMailPortCompletedEventHandler
        
        Public Event getGatewayEndpointCompleted As getGatewayEndpointCompletedEventHandler
        
        Public Event getRouteFilterCompleted As getRouteFilterCompletedEventHandler
        
        Public Event getServiceParameterCompleted As getServiceParameterCompletedEventHandler
        
        Public Event getLocationCompleted As getLocationCompletedEventHandler
        
        Public Event getRegionCompleted As getRegionCompletedEventHandler
        
        Public Event getMGCPCompleted As getMGCPCompletedEventHandler
        
        Public Event getCallManagerCompleted As getCallManagerCompletedEventHandler
        
        Public Event getProcessNodeCompleted As getProcessNodeCompletedEventHandler
        
        Public Event listAllProcessNodesCompleted As listAllProcessNodesCompletedEventHandler
        
        Public Event listProcessNodesByServiceCompleted As listProcessNodesByServiceCompletedEventHandler
        
        Public Event getProcessNodeServiceCompleted As getProcessNodeServiceCompletedEventHandler
        
        Public Event listRoutePartitionByNameCompleted As listRoutePartitionByNameCompletedEventHandler
        
        Public Event listDevicePoolByNameCompleted As listDevicePoolByNameCompletedEventHandler
        
        Public Event listPhoneTemplateByNameCompleted As listPhoneTemplateByNameCompletedEventHandler
        
        Public Event listDeviceByNameAndClassCompleted As listDeviceByNameAndClassCompletedEventHandler
        
        Public Event listMOHAudioSourceByNameCompleted As listMOHAudioSourceByNameCompletedEventHandler
        
        Public Event getMOHAudioSourceCompleted As getMOHAudioSourceCompletedEventHandler
        
        Public Event listMediaResourceListByNameCompleted As listMediaResourceListByNameCompletedEventHandler
        
        Public Event getMediaResourceListCompleted As getMediaResourceListCompletedEventHandler
        
        Public Event listMediaResourceGroupByNameCompleted As listMediaResourceGroupByNameCompletedEventHandler
        
        Public Event getMediaResourceGroupCompleted As getMediaResourceGroupCompletedEventHandler
        
        Public Event listLocationByNameCompleted As listLocationByNameCompletedEventHandler
        
        Public Event listAARGroupByNameCompleted As listAARGroupByNameCompletedEventHandler
        
        Public Event listVoiceMailProfileByNameCompleted As listVoiceMailProfileByNameCompletedEventHandler
        
        Public Event listGatekeeperByNameCompleted As listGatekeeperByNameCompletedEventHandler
        
        Public Event getGatekeeperCompleted As getGatekeeperCompletedEventHandler
        
        Public Event getH323PhoneCompleted As getH323PhoneCompletedEventHandler
        
        Public Event getH323GatewayCompleted As getH323GatewayCompletedEventHandler
        
        Public Event getH323TrunkCompleted As getH323TrunkCompletedEventHandler
        
        Public Event executeSQLQueryCompleted As executeSQLQueryCompletedEventHandler
        
        Public Event getHuntListCompleted As getHuntListCompletedEventHandler
        
        <System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
         System.ComponentModel.DesignerCategoryAttribute("code")>  _
        Public Class getLineCompletedEventArgs
            Inherits System.ComponentModel.AsyncCompletedEventArgs
            
            ''' <summary>
            ''' This completion-argument class is nested inside AXLAPIService, so outside code must
            ''' name it AXLAPIService.getLineCompletedEventArgs, unlike the sibling classes that sit
            ''' at namespace level. The field holds the outcome array passed to the constructor, and
            ''' Result reads only index 0.
            ''' </summary>
            Private results As Object()
            
            ''' <summary>
            ''' The constructor is Friend, so only code in the same assembly can create these
            ''' arguments. It passes exception, cancelled and userState straight to
            ''' AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
                MyBase.New(exception, cancelled, userState)
                ' A Nothing array is not stored, so the field keeps its default of Nothing. Only
                ' the reference is copied, not the array, so later writes to the caller's array
                ' show through Result.
                If (Not (results) Is Nothing) Then
                    Me.results = results
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Result() As GetLineRes
                Get
                    ' RaiseExceptionIfNecessary throws a TargetInvocationException that wraps
                    ' Error when Error is set; otherwise it throws InvalidOperationException when
                    ' Cancelled is True. This means the array is indexed only after a completion
                    ' that neither failed nor was cancelled.
                    Me.RaiseExceptionIfNecessary
                    ' The CType throws InvalidCastException if element 0 holds a type other than
                    ' GetLineRes. If element 0 is Nothing, the cast yields Nothing and Result
                    ' returns it unchanged.
                    Return CType(Me.results(0),GetLineRes)
                End Get
            End Property
        End Class
    End Class
    
    ''' <summary>
    ''' Request body for a device login, which inherits everything APIRequest contributes. XmlType
    ''' places it in the AXL API namespace. The device is written as one element, deviceId or
    ''' deviceName, and the profile as one element, profileId or profileName. Each pair is chosen
    ''' through its own selector property, so a caller sets a value and its selector together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceLoginReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Text of the device identifier; the element name it is written under comes from
        ''' ItemElementName.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Selector for Item. As an enum field it starts at the member whose value is zero, so if
        ''' no one sets it, that member decides the element name.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType9
        
        Private loginDurationField As String
        
        Private item1Field As String
        
        Private item1ElementNameField As Item1ChoiceType2
        
        Private userIdField As String
        
        ''' <summary>
        ''' XmlChoiceIdentifier ties Item to ItemElementName. When writing, the serializer emits
        ''' Item under the element name that matches the selector's value. When reading, it fills
        ''' Item from whichever of deviceId or deviceName appears and sets ItemElementName to record
        ''' which one it was. Both names map to String, so only the selector tells them apart. For
        ''' example, if the selector names deviceName and Item = "Phone1", the output is
        ''' &lt;deviceName&gt;Phone1&lt;/deviceName&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("deviceId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("deviceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the selector itself out of the XML, because its only job is to steer how
        ''' Item is named. Changing Item without also setting this selector writes the value under
        ''' whichever name the selector last held.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType9
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is kept as text, so no .NET integer range limits it. The nonNegativeInteger
        ''' schema type expects a whole number of zero or more, such as "3600". Unqualified form
        ''' writes the element without the AXL namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property loginDuration() As String
            Get
                Return Me.loginDurationField
            End Get
            Set
                Me.loginDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same choice pattern as Item, but driven by Item1ElementName. Item1 is written as either
        ''' profileId or profileName, and reading a message sets Item1ElementName to the name that
        ''' was found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("profileId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("profileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item1ElementName")>  _
        Public Property Item1() As String
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this selector out of the output, and it uses its own enum type, separate
        ''' from ItemElementName. The device pair and the profile pair are therefore chosen
        ''' independently of each other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item1ElementName() As Item1ChoiceType2
            Get
                Return Me.item1ElementNameField
            End Get
            Set
                Me.item1ElementNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' userId is a reference-typed element with no IsNullable setting, so a Nothing value is
        ''' left out of the XML instead of being written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property userId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members of its own, so all its content comes from StandardResponse. Its separate
    ''' type is what lets doDeviceLoginCompletedEventArgs.Result cast to it specifically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceLoginResponse
        Inherits StandardResponse
    End Class
    
    ''' <summary>
    ''' Logout request that names only the device, by id or by name. It uses the same choice pattern
    ''' as the login request, but with its own selector type, ItemChoiceType10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceLogoutReq
        Inherits APIRequest
        
        Private itemField As String
        
        ''' <summary>
        ''' Selector for Item. As an enum field it starts at the member whose value is zero, until
        ''' it is set.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType10
        
        ''' <summary>
        ''' On output, the serializer picks deviceId or deviceName from ItemElementName. On input,
        ''' it records in ItemElementName which of the two arrived, and both are carried as String
        ''' in Item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("deviceId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("deviceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not serialized; it only decides the element name used for Item.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType10
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds nothing to StandardResponse. It exists as a distinct type so the logout completion can
    ''' return it through a typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceLogoutRes
        Inherits StandardResponse
    End Class
    
    ''' <summary>
    ''' Reset request that names one device through the deviceId or deviceName choice. It adds an
    ''' isHardReset element, which is always written, and an optional isMGCP attribute on the
    ''' request element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceResetReq
        Inherits APIRequest
        
        Private itemField As String
        
        ''' <summary>
        ''' Selector for Item, using its own enum type, ItemChoiceType11. It starts at the member
        ''' whose value is zero.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType11
        
        Private isHardResetField As Boolean
        
        Private isMGCPField As Boolean
        
        ''' <summary>
        ''' The same two-name choice as in the other device requests. The element written is fixed
        ''' by ItemElementName, and reading a message sets ItemElementName to match the element that
        ''' was found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("deviceId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("deviceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the selector out of the XML; set it alongside Item before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType11
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean element with no default value, so it is written every time. False still
        ''' appears in the output as &lt;isHardReset&gt;false&lt;/isHardReset&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isHardReset() As Boolean
            Get
                Return Me.isHardResetField
            End Get
            Set
                Me.isHardResetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute rather than a child element. Because DefaultValue is False,
        ''' the serializer omits the attribute whenever the value is False and writes isMGCP="true"
        ''' only when it is True. On reading, a missing attribute leaves the field at False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property isMGCP() As Boolean
            Get
                Return Me.isMGCPField
            End Get
            Set
                Me.isMGCPField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds nothing to StandardResponse. It is the type that doDeviceResetCompletedEventArgs.Result
    ''' casts element 0 to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class DeviceResetRes
        Inherits StandardResponse
    End Class
    
    ''' <summary>
    ''' Completion arguments for a login call. They keep the outcome array and expose element 0 as a
    ''' DeviceLoginResponse through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class doDeviceLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results As Object()
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored only when one is supplied, and the reference is kept rather than
            ' a copy.
            If (Not (results) Is Nothing) Then
                Me.results = results
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Result() As DeviceLoginResponse
            Get
                ' Rethrows a stored failure, wrapped in TargetInvocationException, or throws
                ' InvalidOperationException on cancellation, before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must hold a DeviceLoginResponse; any other type makes the cast throw
                ' InvalidCastException.
                Return CType(Me.results(0),DeviceLoginResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a logout call, in the same pattern, with Result typed as
    ''' DeviceLogoutRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class doDeviceLogoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results As Object()
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If no array is passed, the results field keeps its default of Nothing.
            If (Not (results) Is Nothing) Then
                Me.results = results
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Result() As DeviceLogoutRes
            Get
                ' A failed or cancelled call throws here, so callers that read Result should first
                ' check Error and Cancelled, or be ready to catch the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeviceLogoutRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a reset call; Result yields the DeviceResetRes held at index 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class doDeviceResetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results As Object()
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            If (Not (results) Is Nothing) Then
                Me.results = results
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Result() As DeviceResetRes
            Get
                ' Throws if the call failed or was cancelled, so the cast below runs only for a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read, and any further elements in the array are ignored.
                Return CType(Me.results(0),DeviceResetRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Error record with a code, a message, the request text and a URL. It does not inherit
    ''' APIResponse, so it is the service class's XmlInclude of Errors that makes it known to the
    ''' serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class Errors
        
        ''' <summary>
        ''' Stored as a Long, so codes outside the Int32 range still deserialize without overflow.
        ''' </summary>
        Private codeField As Long
        
        Private messageField As String
        
        Private requestField As String
        
        Private urlField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As Long
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property request() As String
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The anyURI data type marks the schema type only. The property still stores and returns a
        ''' plain String, with no Uri parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a SQL query call; Result casts element 0 to ExecuteSQLQueryRes
    ''' after the failure and cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class executeSQLQueryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results As Object()
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If the array is Nothing it is not stored, so the field stays Nothing.
            If (Not (results) Is Nothing) Then
                Me.results = results
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Result() As ExecuteSQLQueryRes
            Get
                ' A failure is rethrown wrapped in TargetInvocationException, and cancellation
                ' throws InvalidOperationException. Either way, index 0 is not read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExecuteSQLQueryRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that carries a SQL statement as text, inheriting whatever APIRequest contributes. It
    ''' is placed in the AXL API namespace like the other request classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class ExecuteSQLQueryReq
        Inherits APIRequest
        
        Private sqlField As String
        
        ''' <summary>
        ''' Written as an unqualified sql element. The text goes out unchanged apart from the XML
        ''' escaping the serializer applies, so a query containing &lt; or &amp; arrives intact. A
        ''' Nothing value leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sql() As String
            Get
                Return Me.sqlField
            End Get
            Set
                Me.sqlField = value
            End Set
        End Property
    End Class
End Namespace
