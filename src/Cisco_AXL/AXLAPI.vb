' Defines data classes whose XML shape comes entirely from System.Xml.Serialization attributes;
' each property is a plain get/set over a private backing field and holds no logic. XmlSerializer
' reads and writes the fields through these properties and maps them to child elements or
' attributes under the namespace named in each XmlType. Object-typed Item properties carry an XML
' choice: on write, the runtime type of the assigned value picks the element name, and on read,
' the element name picks the type that is created. A value-type member paired with an XmlIgnore'd
' ...Specified flag is written only while that flag is True, and the serializer sets the flag when
' it reads the element. Derived classes write their own elements after those inherited from their
' base classes.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Adds owner, signaling port, gatekeeper data and a line list to what XH323Device already
    ''' serializes. Serializable lets runtime serialization copy the private fields. XmlType puts
    ''' the type in the declared namespace, while the Unqualified form on each member writes child
    ''' elements without that namespace. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Phone
        Inherits XH323Device
        
        ''' <summary>
        ''' Backs ownerUserId; Nothing here is written as an element marked xsi:nil, not left out,
        ''' because that property sets IsNullable:=true.
        ''' </summary>
        Private ownerUserIdField As String
        
        ''' <summary>
        ''' Stored as text although the schema type is nonNegativeInteger, so this class checks no
        ''' range or format: a value such as "-1" or "abc" is kept exactly as assigned.
        ''' </summary>
        Private signalingPortField As String
        
        ''' <summary>
        ''' Nothing leaves the gatekeeperInfo element out entirely, since its property does not set
        ''' IsNullable.
        ''' </summary>
        Private gatekeeperInfoField As XH323PhoneGatekeeperInfo
        
        ''' <summary>
        ''' Nothing omits the lines wrapper on write, while an empty array writes an empty wrapper
        ''' element, so the two cases produce different XML.
        ''' </summary>
        Private linesField() As XLine
        
        ''' <summary>
        ''' Starts as False, the same value DefaultValue declares on the property, so a newly built
        ''' instance writes no element for this field.
        ''' </summary>
        Private ignorePresentationIndicatorsField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ownerUserId() As String
            Get
                Return Me.ownerUserIdField
            End Get
            Set
                Me.ownerUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DataType only labels the schema type for the text; the property still accepts any
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property signalingPort() As String
            Get
                Return Me.signalingPortField
            End Get
            Set
                Me.signalingPortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gatekeeperInfo() As XH323PhoneGatekeeperInfo
            Get
                Return Me.gatekeeperInfoField
            End Get
            Set
                Me.gatekeeperInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a lines wrapper holding one line element per entry; for example, two XLine
        ''' objects give lines containing two line children. Null entries are skipped because item
        ''' IsNullable is false. The getter hands back the stored array itself, so changing its
        ''' entries changes this object.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlArrayItemAttribute("line", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property lines() As XLine()
            Get
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer skips this element whenever the value equals False, so only True reaches
        ''' the XML; on read, a missing element leaves the field at False.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(false),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends XH323Gateway with one choice member. It holds either gatekeeper information or
    ''' remote-server information, and never both, because a single field stores whichever was
    ''' assigned last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Trunk
        Inherits XH323Gateway
        
        ''' <summary>
        ''' Typed Object so that it can hold either choice type; the attributes on Item8 limit which
        ''' types serialize.
        ''' </summary>
        Private item8Field As Object
        
        ''' <summary>
        ''' The runtime type selects the element: an XH323TrunkGatekeeperInfo is written as
        ''' gatekeeperInfo and an XH323TrunkRemoteServerInfo as remoteServerInfo. Nothing writes
        ''' neither element. Assigning any other type makes serialization throw, and reading fills
        ''' this property with whichever of the two elements appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gatekeeperInfo", GetType(XH323TrunkGatekeeperInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("remoteServerInfo", GetType(XH323TrunkRemoteServerInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item8() As Object
            Get
                Return Me.item8Field
            End Get
            Set
                Me.item8Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Stands alone with no base class and groups a personal-preferences flag, a
    ''' calling-search-space choice, a destination and a maximum hunt duration into one element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntForwardInfo
        
        ''' <summary>
        ''' Defaults to False, which matches the DefaultValue on its property, so an untouched
        ''' instance omits the element.
        ''' </summary>
        Private usePersonalPreferencesField As Boolean
        
        ''' <summary>
        ''' Holds either a String name or an XCallingSearchSpace object; the property attributes
        ''' decide which element it becomes.
        ''' </summary>
        Private itemField As Object
        
        Private destinationField As String
        
        Private maxHuntdurationField As String
        
        ''' <summary>
        ''' Because of DefaultValue(false), only True is written; a reader that sees no element
        ''' leaves the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property usePersonalPreferences() As Boolean
            Get
                Return Me.usePersonalPreferencesField
            End Get
            Set
                Me.usePersonalPreferencesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a String writes callingSearchSpaceName, while assigning an XCallingSearchSpace
        ''' writes the full callingSearchSpace element; for example, Item = "CSS1" yields
        ''' callingSearchSpaceName containing CSS1. On read, whichever element is present decides
        ''' the type stored here, so callers must test the type before they cast.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the destination element, because IsNullable is not set here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As String
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text with no range check in this class; the serializer writes the string exactly
        ''' as stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property maxHuntduration() As String
            Get
                Return Me.maxHuntdurationField
            End Get
            Set
                Me.maxHuntdurationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a named list with a description, a call-manager-group choice, an optional
    ''' route-list flag, an ordered member array and an identifying uuid attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntList
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private itemField As Object
        
        ''' <summary>
        ''' Written only when routeListEnabledFieldSpecified is True; a Boolean cannot be Nothing,
        ''' so the flag is the only way to express absence.
        ''' </summary>
        Private routeListEnabledField As Boolean
        
        ''' <summary>
        ''' Set by the serializer when it reads a routeListEnabled element; it stays False when the
        ''' element is missing.
        ''' </summary>
        Private routeListEnabledFieldSpecified As Boolean
        
        Private membersField() As XHuntListMember
        
        Private uuidField As String
        
        ''' <summary>
        ''' DataType Name marks the schema type as an XML name, but the property itself stores any
        ''' string given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String writes callingManagerGroupName-style text as the callManagerGroupName element,
        ''' and an XCallManagerGroup writes the callManagerGroup element; only one can be present
        ''' because both share itemField.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callManagerGroup", GetType(XCallManagerGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callManagerGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property does not set the Specified flag: for example, routeListEnabled =
        ''' True with routeListEnabledSpecified still False sends no element at all, so callers must
        ''' set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routeListEnabled() As Boolean
            Get
                Return Me.routeListEnabledField
            End Get
            Set
                Me.routeListEnabledField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag by its name pattern, a property name followed by
        ''' Specified. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property routeListEnabledSpecified() As Boolean
            Get
                Return Me.routeListEnabledFieldSpecified
            End Get
            Set
                Me.routeListEnabledFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a members wrapper with one member element per XHuntListMember entry; Nothing
        ''' omits the wrapper, and an empty array writes it empty.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property members() As XHuntListMember()
            Get
                Return Me.membersField
            End Get
            Set
                Me.membersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a uuid attribute on this object's element rather than as a child element;
        ''' Nothing omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one entry of a hunt list with three separate choices held in Item, Item1 and Item2,
    ''' plus transformation masks, prefix digits and an optional uuid attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntListMember
        
        ''' <summary>
        ''' Holds either an XLineGroup or its name as a String; the attributes on Item map each type
        ''' to its element.
        ''' </summary>
        Private itemField As Object
        
        Private selectionOrderField As String
        
        Private calledPartyTransformationMaskField As String
        
        Private callingPartyTransformationMaskField As String
        
        ''' <summary>
        ''' Holds either an XCallingSearchSpace or a String name, selected by runtime type when
        ''' serialized.
        ''' </summary>
        Private item1Field As Object
        
        Private dialPlanWizardGenIdField As String
        
        ''' <summary>
        ''' Holds either a String name or an XDigitDiscardInstruction, selected by runtime type when
        ''' serialized.
        ''' </summary>
        Private item2Field As Object
        
        Private prefixDigitsOutField As String
        
        Private callingPartyPrefixDigitsField As String
        
        ''' <summary>
        ''' Has no Specified companion, unlike several enum members in the XIPPhone class, so its
        ''' current value is always written, even when it was never assigned.
        ''' </summary>
        Private useFullyQualifiedCallingPartyNumberField As XStatus
        
        Private uuidField As String
        
        ''' <summary>
        ''' An XLineGroup is written as lineGroup and a String as lineGroupName; any other type
        ''' makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lineGroup", GetType(XLineGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text typed as nonNegativeInteger; because no check is made here, the order value is
        ''' compared and validated only by whatever later consumes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property selectionOrder() As String
            Get
                Return Me.selectionOrderField
            End Get
            Set
                Me.selectionOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing leaves the element out; an empty string still writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPartyTransformationMask() As String
            Get
                Return Me.calledPartyTransformationMaskField
            End Get
            Set
                Me.calledPartyTransformationMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyTransformationMask() As String
            Get
                Return Me.callingPartyTransformationMaskField
            End Get
            Set
                Me.callingPartyTransformationMaskField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DataType Name applies only to the String branch, written as callingSearchSpaceName;
        ''' an XCallingSearchSpace is written as callingSearchSpace with its own element content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dialPlanWizardGenId() As String
            Get
                Return Me.dialPlanWizardGenIdField
            End Get
            Set
                Me.dialPlanWizardGenIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String is written as digitDiscardInstructionName with DataType Name, and an
        ''' XDigitDiscardInstruction as digitDiscardInstruction; the element name read back decides
        ''' which type this property holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("digitDiscardInstructionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("digitDiscardInstruction", GetType(XDigitDiscardInstruction), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDigitsOut() As String
            Get
                Return Me.prefixDigitsOutField
            End Get
            Set
                Me.prefixDigitsOutField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyPrefixDigits() As String
            Get
                Return Me.callingPartyPrefixDigitsField
            End Get
            Set
                Me.callingPartyPrefixDigitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written on every serialization because XStatus is a value type with neither a Specified
        ''' flag nor a DefaultValue to suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useFullyQualifiedCallingPartyNumber() As XStatus
            Get
                Return Me.useFullyQualifiedCallingPartyNumberField
            End Get
            Set
                Me.useFullyQualifiedCallingPartyNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted as an attribute of the member element, not a child; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends XPhone with locale, URL, service, login, privacy, packet-capture and certificate
    ''' settings. XmlInclude lets the serializer accept an XPhoneProfile wherever an XIPPhone is
    ''' declared, writing it with an xsi:type marker, and it lets the serializer rebuild that
    ''' subtype on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XPhoneProfile))>  _
    Public Class XIPPhone
        Inherits XPhone
        
        ''' <summary>
        ''' Unlike the other arrays in this document, its property sets IsNullable:=true on the
        ''' array, so Nothing is written as a nil addOnModules element rather than left out.
        ''' </summary>
        Private addOnModulesField() As XAddOnModule
        
        Private userLocaleField As String
        
        Private networkLocaleField As String
        
        ''' <summary>
        ''' Written only while deviceSecurityModeFieldSpecified is True; assigning a mode without
        ''' setting that flag sends nothing.
        ''' </summary>
        Private deviceSecurityModeField As XDeviceSecurityMode
        
        Private deviceSecurityModeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text typed as nonNegativeInteger and nullable, so Nothing becomes an xsi:nil element
        ''' rather than a missing one.
        ''' </summary>
        Private idleTimeoutField As String
        
        Private authenticationURLField As String
        
        Private directoryURLField As String
        
        Private idleURLField As String
        
        Private informationURLField As String
        
        Private messagesURLField As String
        
        Private proxyServerURLField As String
        
        Private servicesURLField As String
        
        ''' <summary>
        ''' Array of subscribed services, written as a services wrapper holding one service element
        ''' per entry.
        ''' </summary>
        Private servicesField() As XSubscribedService
        
        ''' <summary>
        ''' Softkey-template choice: either the template object or its String name.
        ''' </summary>
        Private item9Field As Object
        
        Private loginUserIdField As String
        
        ''' <summary>
        ''' Default-profile choice: either an XProfile or its String name.
        ''' </summary>
        Private item10Field As Object
        
        ''' <summary>
        ''' Has no Specified flag and no DefaultValue, so False is written just as True is.
        ''' </summary>
        Private enableExtensionMobilityField As Boolean
        
        ''' <summary>
        ''' Current-profile choice: either an XProfile or its String name.
        ''' </summary>
        Private item11Field As Object
        
        Private loginTimeField As String
        
        Private loginDurationField As String
        
        ''' <summary>
        ''' Each XStatus, mode, operation, key-size and certificate field from here down pairs with
        ''' a following Boolean that controls whether the element is written at all.
        ''' </summary>
        Private builtInBridgeStatusField As XStatus
        
        Private builtInBridgeStatusFieldSpecified As Boolean
        
        Private callInfoPrivacyStatusField As XStatus
        
        Private callInfoPrivacyStatusFieldSpecified As Boolean
        
        Private ownerUserIdField As String
        
        Private ignorePresentationIndicatorsField As Boolean
        
        Private packetCaptureModeField As XPacketCaptureMode
        
        Private packetCaptureModeFieldSpecified As Boolean
        
        Private packetCaptureDurationField As String
        
        Private certificateOperationField As XCertificateOperation
        
        Private certificateOperationFieldSpecified As Boolean
        
        Private authenticationModeField As XAuthenticationMode
        
        Private authenticationModeFieldSpecified As Boolean
        
        Private authenticationStringField As String
        
        Private certificateStatusField As XCertificateStatus
        
        Private certificateStatusFieldSpecified As Boolean
        
        Private keySizeField As XKeySize
        
        Private keySizeFieldSpecified As Boolean
        
        Private upgradeFinishTimeField As String
        
        Private certificateField As XCertificate
        
        Private certificateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing writes a nil addOnModules element because the array is nullable; entries that
        ''' are Nothing are skipped because item IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true), _
         System.Xml.Serialization.XmlArrayItemAttribute("addOnModule", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property addOnModules() As XAddOnModule()
            Get
                Return Me.addOnModulesField
            End Get
            Set
                Me.addOnModulesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes Nothing travel as an explicit nil element, which a reader can
        ''' tell apart from an omitted element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property userLocale() As String
            Get
                Return Me.userLocaleField
            End Get
            Set
                Me.userLocaleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property networkLocale() As String
            Get
                Return Me.networkLocaleField
            End Get
            Set
                Me.networkLocaleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property deviceSecurityMode() As XDeviceSecurityMode
            Get
                Return Me.deviceSecurityModeField
            End Get
            Set
                Me.deviceSecurityModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; the serializer sets it to True when a
        ''' deviceSecurityMode element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property deviceSecurityModeSpecified() As Boolean
            Get
                Return Me.deviceSecurityModeFieldSpecified
            End Get
            Set
                Me.deviceSecurityModeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text with no numeric check; Nothing is written as a nil element because of
        ''' IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property idleTimeout() As String
            Get
                Return Me.idleTimeoutField
            End Get
            Set
                Me.idleTimeoutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The anyURI DataType labels the schema type, but the property accepts any string; Nothing
        ''' becomes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property authenticationURL() As String
            Get
                Return Me.authenticationURLField
            End Get
            Set
                Me.authenticationURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property directoryURL() As String
            Get
                Return Me.directoryURLField
            End Get
            Set
                Me.directoryURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property idleURL() As String
            Get
                Return Me.idleURLField
            End Get
            Set
                Me.idleURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property informationURL() As String
            Get
                Return Me.informationURLField
            End Get
            Set
                Me.informationURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property messagesURL() As String
            Get
                Return Me.messagesURLField
            End Get
            Set
                Me.messagesURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property proxyServerURL() As String
            Get
                Return Me.proxyServerURLField
            End Get
            Set
                Me.proxyServerURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property servicesURL() As String
            Get
                Return Me.servicesURLField
            End Get
            Set
                Me.servicesURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a services wrapper holding one service element per XSubscribedService entry;
        ''' Nothing omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlArrayItemAttribute("service", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property services() As XSubscribedService()
            Get
                Return Me.servicesField
            End Get
            Set
                Me.servicesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XSoftkeyTemplate is written as softkeyTemplate and a String as softkeyTemplateName;
        ''' the element read back decides which type is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("softkeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("softkeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item9() As Object
            Get
                Return Me.item9Field
            End Get
            Set
                Me.item9Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loginUserId() As String
            Get
                Return Me.loginUserIdField
            End Get
            Set
                Me.loginUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String is written as defaultProfileName and an XProfile as defaultProfile, sharing one
        ''' field so only one appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("defaultProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("defaultProfile", GetType(XProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item10() As Object
            Get
                Return Me.item10Field
            End Get
            Set
                Me.item10Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enableExtensionMobility() As Boolean
            Get
                Return Me.enableExtensionMobilityField
            End Get
            Set
                Me.enableExtensionMobilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mirrors Item10 for the current profile: a String becomes currentProfileName and an
        ''' XProfile becomes currentProfile.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("currentProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("currentProfile", GetType(XProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item11() As Object
            Get
                Return Me.item11Field
            End Get
            Set
                Me.item11Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both login values are text typed as nonNegativeInteger; this class neither parses them
        ''' nor relates one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property loginTime() As String
            Get
                Return Me.loginTimeField
            End Get
            Set
                Me.loginTimeField = value
            End Set
        End Property
        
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
        ''' Written only if builtInBridgeStatusSpecified is True; for example, setting
        ''' builtInBridgeStatus alone leaves the element out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property builtInBridgeStatus() As XStatus
            Get
                Return Me.builtInBridgeStatusField
            End Get
            Set
                Me.builtInBridgeStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property builtInBridgeStatusSpecified() As Boolean
            Get
                Return Me.builtInBridgeStatusFieldSpecified
            End Get
            Set
                Me.builtInBridgeStatusFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callInfoPrivacyStatus() As XStatus
            Get
                Return Me.callInfoPrivacyStatusField
            End Get
            Set
                Me.callInfoPrivacyStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callInfoPrivacyStatusSpecified() As Boolean
            Get
                Return Me.callInfoPrivacyStatusFieldSpecified
            End Get
            Set
                Me.callInfoPrivacyStatusFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ownerUserId() As String
            Get
                Return Me.ownerUserIdField
            End Get
            Set
                Me.ownerUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With DefaultValue(false), the element appears only for True; a missing element reads
        ''' back as False.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(false),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property packetCaptureMode() As XPacketCaptureMode
            Get
                Return Me.packetCaptureModeField
            End Get
            Set
                Me.packetCaptureModeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property packetCaptureModeSpecified() As Boolean
            Get
                Return Me.packetCaptureModeFieldSpecified
            End Get
            Set
                Me.packetCaptureModeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed positiveInteger in the schema, so zero does not match that type, yet this class
        ''' stores "0" or any other text without a check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger")>  _
        Public Property packetCaptureDuration() As String
            Get
                Return Me.packetCaptureDurationField
            End Get
            Set
                Me.packetCaptureDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flagged members in this class, it is sent only when
        ''' certificateOperationSpecified is True, so set that flag alongside the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property certificateOperation() As XCertificateOperation
            Get
                Return Me.certificateOperationField
            End Get
            Set
                Me.certificateOperationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property certificateOperationSpecified() As Boolean
            Get
                Return Me.certificateOperationFieldSpecified
            End Get
            Set
                Me.certificateOperationFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property authenticationMode() As XAuthenticationMode
            Get
                Return Me.authenticationModeField
            End Get
            Set
                Me.authenticationModeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property authenticationModeSpecified() As Boolean
            Get
                Return Me.authenticationModeFieldSpecified
            End Get
            Set
                Me.authenticationModeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType Name marks the text as an XML name; the class does not check it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property authenticationString() As String
            Get
                Return Me.authenticationStringField
            End Get
            Set
                Me.authenticationStringField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property certificateStatus() As XCertificateStatus
            Get
                Return Me.certificateStatusField
            End Get
            Set
                Me.certificateStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property certificateStatusSpecified() As Boolean
            Get
                Return Me.certificateStatusFieldSpecified
            End Get
            Set
                Me.certificateStatusFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property keySize() As XKeySize
            Get
                Return Me.keySizeField
            End Get
            Set
                Me.keySizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property keySizeSpecified() As Boolean
            Get
                Return Me.keySizeFieldSpecified
            End Get
            Set
                Me.keySizeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text with DataType Name; this class stores it unchanged and does not parse it as a time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property upgradeFinishTime() As String
            Get
                Return Me.upgradeFinishTimeField
            End Get
            Set
                Me.upgradeFinishTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with certificateSpecified; reading a certificate element sets that flag, and
        ''' writing requires it to be True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property certificate() As XCertificate
            Get
                Return Me.certificateField
            End Get
            Set
                Me.certificateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property certificateSpecified() As Boolean
            Get
                Return Me.certificateFieldSpecified
            End Get
            Set
                Me.certificateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one line entry, with label and display text, a directory-number element, ring
    ''' settings, a mask, message-waiting policy, call limits, display options and three attributes:
    ''' uuid, index and ctiid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XLine
        
        Private labelField As String
        
        Private displayField As String
        
        ''' <summary>
        ''' Typed XNPDirectoryNumber directly, so unlike the Object Item members above it has one
        ''' type and one element name.
        ''' </summary>
        Private itemField As XNPDirectoryNumber
        
        Private ringSettingField As XRingSetting
        
        ''' <summary>
        ''' Compared with XRingSetting.normalRingSetting by the DefaultValue on its property; a
        ''' value equal to that is not written.
        ''' </summary>
        Private consecutiveRingSettingField As XRingSetting
        
        Private e164MaskField As String
        
        Private dialPlanWizardIdField As String
        
        Private mwlPolicyField As XMWLPolicy
        
        ''' <summary>
        ''' Set on read when an mwlPolicy element is present; it must be True for mwlPolicy to be
        ''' written.
        ''' </summary>
        Private mwlPolicyFieldSpecified As Boolean
        
        Private maxNumCallsField As String
        
        Private busyTriggerField As String
        
        Private callInfoDisplayField As XLineCallInfoDisplay
        
        Private uuidField As String
        
        Private indexField As String
        
        Private ctiidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property display() As String
            Get
                Return Me.displayField
            End Get
            Set
                Me.displayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written under the element name dirn rather than Item; Nothing omits it because
        ''' IsNullable is not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dirn", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As XNPDirectoryNumber
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has no DefaultValue and no Specified flag, so its value is always written, even when
        ''' never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ringSetting() As XRingSetting
            Get
                Return Me.ringSettingField
            End Get
            Set
                Me.ringSettingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted whenever the value equals normalRingSetting; any other setting is written, and a
        ''' missing element reads back as whatever the field held before the read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(XRingSetting.normalRingSetting)>  _
        Public Property consecutiveRingSetting() As XRingSetting
            Get
                Return Me.consecutiveRingSettingField
            End Get
            Set
                Me.consecutiveRingSettingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property e164Mask() As String
            Get
                Return Me.e164MaskField
            End Get
            Set
                Me.e164MaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dialPlanWizardId() As String
            Get
                Return Me.dialPlanWizardIdField
            End Get
            Set
                Me.dialPlanWizardIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mwlPolicy() As XMWLPolicy
            Get
                Return Me.mwlPolicyField
            End Get
            Set
                Me.mwlPolicyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mwlPolicySpecified() As Boolean
            Get
                Return Me.mwlPolicyFieldSpecified
            End Get
            Set
                Me.mwlPolicyFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' maxNumCalls and busyTrigger are both text typed as nonNegativeInteger; this class
        ''' enforces no relation between them, such as busyTrigger not exceeding maxNumCalls.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property maxNumCalls() As String
            Get
                Return Me.maxNumCallsField
            End Get
            Set
                Me.maxNumCallsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property busyTrigger() As String
            Get
                Return Me.busyTriggerField
            End Get
            Set
                Me.busyTriggerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callInfoDisplay() As XLineCallInfoDisplay
            Get
                Return Me.callInfoDisplayField
            End Get
            Set
                Me.callInfoDisplayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an index attribute typed positiveInteger; the value is stored as text, so "0"
        ''' is kept even though it does not match that type.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a ctiid attribute on the line element; Nothing omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ctiid() As String
            Get
                Return Me.ctiidField
            End Get
            Set
                Me.ctiidField = value
            End Set
        End Property
    End Class
    
End Namespace
