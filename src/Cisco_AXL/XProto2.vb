' Plain data classes that XmlSerializer maps to and from elements of the AXL schema. No class has
' any logic: each private field is read and written only by its matching property, and the
' serializer does all the work from the attributes on those properties. Most optional value-typed
' members come in pairs, a value plus an XmlIgnore'd Specified flag. The serializer writes the
' value only when the flag is True, and it sets the flag when it reads the element. XServerDevice,
' XSIPTrunk and XT1Port extend base classes and add only their own members, while XSIPTrunk owns
' an XSIPTrunkSigDigits child and XRuleInstance holds an array of XRule. DebuggerStepThrough on
' every class makes the debugger step over the accessors.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Cisco_AXL

    ''' <summary>
    ''' Holds one comment and one script text. Both are strings, so an unset one stays Nothing and
    ''' the serializer leaves its element out rather than writing an empty one. XmlType puts the
    ''' type in the AXL namespace, while the Unqualified form on each member writes comment and
    ''' script as local child elements with no namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XScriptRule

        ''' <summary>
        ''' Private fields like this one are what Serializable copies in binary serialization, while
        ''' XmlSerializer reaches them only through the public properties.
        ''' </summary>
        Private commentField As String

        Private scriptField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name script comes from the property name because the attribute gives none,
        ''' so renaming the property changes the XML this type reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property script() As String
            Get
                Return Me.scriptField
            End Get
            Set
                Me.scriptField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A named rule set with a description, an author and an array of XRule entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XRuleInstance

        Private nameField As String

        Private descriptionField As String

        Private authorField As String

        ''' <summary>
        ''' An array rather than a list: to add or remove a rule, callers replace the whole array.
        ''' The getter returns this same instance, so edits to its elements show up in the object
        ''' directly.
        ''' </summary>
        Private rulesField() As XRule

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' DataType Name types author as xsd:Name, so by the schema its text must be a single XML
        ''' name; a value containing a space does not fit that type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes an outer rules element and XmlArrayItem writes each XRule inside it as a
        ''' rule child, so two entries give rules containing two rule elements. IsNullable False
        ''' means a Nothing entry is skipped rather than written as a nil element. A Nothing array
        ''' writes no rules element at all, while an empty array writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("rule", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rules() As XRule()
            Get
                Return Me.rulesField
            End Get
            Set
                Me.rulesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends XDevice with the process node it belongs to, given in one of three forms: a full
    ''' XProcessNode, an id as text, or a name as text. Item8 carries the value and Item8ElementName
    ''' says which element it stands for, so both must be set together before serializing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XServerDevice
        Inherits XDevice

        ''' <summary>
        ''' Typed Object because the three choices share no narrower type; it holds either an
        ''' XProcessNode or a String.
        ''' </summary>
        Private item8Field As Object

        ''' <summary>
        ''' Only meaningful together with item8Field; it is never written to XML itself.
        ''' </summary>
        Private item8ElementNameField As Item8ChoiceType

        ''' <summary>
        ''' processNodeId and processNodeName both map to String, so the runtime type alone cannot
        ''' pick the element, and XmlChoiceIdentifier names Item8ElementName as the selector. For
        ''' example, Item8 set to the text NODE1 with the selector naming processNodeName writes a
        ''' processNodeName element containing NODE1. A selector that does not match the runtime
        ''' type, such as an XProcessNode paired with a String choice, is rejected by the serializer
        ''' with an exception.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item8ElementName")>  _
        Public Property Item8() As Object
            Get
                Return Me.item8Field
            End Get
            Set
                Me.item8Field = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the selector out of the XML. On reading, the serializer sets it from
        ''' whichever of the three elements it met, so check it before casting Item8.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item8ElementName() As Item8ChoiceType
            Get
                Return Me.item8ElementNameField
            End Get
            Set
                Me.item8ElementNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a service dependency entry with name, a list of dependencies, and help and warning
    ''' texts. Its service value, a non-negative integer, travels as an attribute on the element
    ''' rather than as a child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XServiceDependency

        Private nameField As String

        Private dependenciesField() As String

        Private helpField As String

        Private warningField As String

        Private serviceField As String

        ''' <summary>
        ''' Declared anyURI but held as a String; this class does not check that the text forms a
        ''' URI.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Each dependency is non-negative integer text, so values too large for Integer or Long
        ''' still round-trip unchanged, and nothing here checks that an entry is digits only. The
        ''' entries 3 and 7 are written as a dependencies element with two dependency children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("dependency", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dependencies() As String()
            Get
                Return Me.dependenciesField
            End Get
            Set
                Me.dependenciesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property help() As String
            Get
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property warning() As String
            Get
                Return Me.warningField
            End Get
            Set
                Me.warningField = value
            End Set
        End Property

        ''' <summary>
        ''' An attribute, not an element; Nothing omits the attribute entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends XDevice with SIP trunk settings. Most enum and Boolean members are paired with a
    ''' Specified flag, and the serializer writes such a member only when its flag is True, so
    ''' assigning the value alone leaves it out of the request. destAddrIsSRV and destinationport
    ''' use DefaultValue instead, and every String member is dropped whenever it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XSIPTrunk
        Inherits XDevice

        ''' <summary>
        ''' A Boolean cannot be Nothing, so the companion flag below is the only thing that tells an
        ''' absent element apart from False.
        ''' </summary>
        Private mtpRequiredField As Boolean

        Private mtpRequiredFieldSpecified As Boolean

        Private destinationaddressField As String

        Private destAddrIsSRVField As Boolean

        Private destinationportField As String

        Private incomingportField As String

        Private tkSipCodecField As XSIPCodec

        Private tkSipCodecFieldSpecified As Boolean

        Private outgoingTransportTypeField As XTransport

        Private outgoingTransportTypeFieldSpecified As Boolean

        Private sigDigitsField As XSIPTrunkSigDigits

        Private connectedNamePresentationField As XPresentationBit

        Private connectedNamePresentationFieldSpecified As Boolean

        Private connectedPartyIdPresentationField As XPresentationBit

        Private connectedPartyIdPresentationFieldSpecified As Boolean

        Private callingPartySelectionField As XCallingPartySelection

        Private callingPartySelectionFieldSpecified As Boolean

        Private callingnameField As XPresentationBit

        Private callingnameFieldSpecified As Boolean

        Private callingLineIdPresentationField As XPresentationBit

        Private callingLineIdPresentationFieldSpecified As Boolean

        Private prefixDNField As String

        Private callerNameField As String

        Private callerIdDNField As String

        Private acceptInboundRDNISField As Boolean

        Private acceptInboundRDNISFieldSpecified As Boolean

        Private acceptOutboundRDNISField As Boolean

        Private acceptOutboundRDNISFieldSpecified As Boolean

        ''' <summary>
        ''' With mtpRequired True and mtpRequiredSpecified False, nothing is written. With both
        ''' True, the element reads true. With the flag True and the value False, the element reads
        ''' false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mtpRequired() As Boolean
            Get
                Return Me.mtpRequiredField
            End Get
            Set
                Me.mtpRequiredField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer sets this to True when it reads an mtpRequired element, so after parsing,
        ''' False here means the element was absent and mtpRequired holds its initial False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mtpRequiredSpecified() As Boolean
            Get
                Return Me.mtpRequiredFieldSpecified
            End Get
            Set
                Me.mtpRequiredFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destinationaddress() As String
            Get
                Return Me.destinationaddressField
            End Get
            Set
                Me.destinationaddressField = value
            End Set
        End Property

        ''' <summary>
        ''' DefaultValue False makes the serializer omit the element whenever the value is False, so
        ''' only True is ever sent. On reading, an absent element leaves the field at False, which
        ''' agrees with that default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         DefaultValue(False)>  _
        Public Property destAddrIsSRV() As Boolean
            Get
                Return Me.destAddrIsSRVField
            End Get
            Set
                Me.destAddrIsSRVField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer skips this element when the text equals 0 and, as for any string, when it
        ''' is Nothing; a value of 5060 is written out. DefaultValue is not applied on reading, so
        ''' an absent element leaves Nothing here rather than 0, and code comparing against 0 should
        ''' also allow Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer"),  _
         DefaultValue("0")>  _
        Public Property destinationport() As String
            Get
                Return Me.destinationportField
            End Get
            Set
                Me.destinationportField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike destinationport, this port has no DefaultValue, so 0 is written out and only
        ''' Nothing omits it. Both ports are integer text, not numbers, and neither is range-checked
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public Property incomingport() As String
            Get
                Return Me.incomingportField
            End Get
            Set
                Me.incomingportField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when tkSipCodecSpecified is True, whichever XSIPCodec value is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tkSipCodec() As XSIPCodec
            Get
                Return Me.tkSipCodecField
            End Get
            Set
                Me.tkSipCodecField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tkSipCodecSpecified() As Boolean
            Get
                Return Me.tkSipCodecFieldSpecified
            End Get
            Set
                Me.tkSipCodecFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is OutgoingTransportType with a capital O because it is taken from this
        ''' property name; renaming the property alters the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OutgoingTransportType() As XTransport
            Get
                Return Me.outgoingTransportTypeField
            End Get
            Set
                Me.outgoingTransportTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OutgoingTransportTypeSpecified() As Boolean
            Get
                Return Me.outgoingTransportTypeFieldSpecified
            End Get
            Set
                Me.outgoingTransportTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' sigDigits is a class reference, so it needs no Specified flag. Nothing omits the
        ''' element, and any instance writes one with its enable attribute and its text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sigDigits() As XSIPTrunkSigDigits
            Get
                Return Me.sigDigitsField
            End Get
            Set
                Me.sigDigitsField = value
            End Set
        End Property

        ''' <summary>
        ''' This and each presentation or selection setting below follow the same pair rule as
        ''' mtpRequired: the value is sent only when its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedNamePresentation() As XPresentationBit
            Get
                Return Me.connectedNamePresentationField
            End Get
            Set
                Me.connectedNamePresentationField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning connectedNamePresentation does not touch this flag, so both assignments are
        ''' needed for the setting to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property connectedNamePresentationSpecified() As Boolean
            Get
                Return Me.connectedNamePresentationFieldSpecified
            End Get
            Set
                Me.connectedNamePresentationFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedPartyIdPresentation() As XPresentationBit
            Get
                Return Me.connectedPartyIdPresentationField
            End Get
            Set
                Me.connectedPartyIdPresentationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property connectedPartyIdPresentationSpecified() As Boolean
            Get
                Return Me.connectedPartyIdPresentationFieldSpecified
            End Get
            Set
                Me.connectedPartyIdPresentationFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartySelection() As XCallingPartySelection
            Get
                Return Me.callingPartySelectionField
            End Get
            Set
                Me.callingPartySelectionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callingPartySelectionSpecified() As Boolean
            Get
                Return Me.callingPartySelectionFieldSpecified
            End Get
            Set
                Me.callingPartySelectionFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is lower-case callingname and holds an XPresentationBit, distinct from
        ''' callerName further down, which is free text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingname() As XPresentationBit
            Get
                Return Me.callingnameField
            End Get
            Set
                Me.callingnameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callingnameSpecified() As Boolean
            Get
                Return Me.callingnameFieldSpecified
            End Get
            Set
                Me.callingnameFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLineIdPresentation() As XPresentationBit
            Get
                Return Me.callingLineIdPresentationField
            End Get
            Set
                Me.callingLineIdPresentationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callingLineIdPresentationSpecified() As Boolean
            Get
                Return Me.callingLineIdPresentationFieldSpecified
            End Get
            Set
                Me.callingLineIdPresentationFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This and the next two strings are plain elements with no DataType. Nothing omits each
        ''' one, while an empty string writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDN() As String
            Get
                Return Me.prefixDNField
            End Get
            Set
                Me.prefixDNField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerName() As String
            Get
                Return Me.callerNameField
            End Get
            Set
                Me.callerNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIdDN() As String
            Get
                Return Me.callerIdDNField
            End Get
            Set
                Me.callerIdDNField = value
            End Set
        End Property

        ''' <summary>
        ''' Inbound and outbound acceptance are independent optional flags, and each needs its own
        ''' Specified flag set before it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property acceptInboundRDNIS() As Boolean
            Get
                Return Me.acceptInboundRDNISField
            End Get
            Set
                Me.acceptInboundRDNISField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property acceptInboundRDNISSpecified() As Boolean
            Get
                Return Me.acceptInboundRDNISFieldSpecified
            End Get
            Set
                Me.acceptInboundRDNISFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property acceptOutboundRDNIS() As Boolean
            Get
                Return Me.acceptOutboundRDNISField
            End Get
            Set
                Me.acceptOutboundRDNISField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property acceptOutboundRDNISSpecified() As Boolean
            Get
                Return Me.acceptOutboundRDNISFieldSpecified
            End Get
            Set
                Me.acceptOutboundRDNISFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The content of a SIP trunk's sigDigits element: enable travels as an attribute and the
    ''' number as the element's text. So enable True with Value 4 becomes a sigDigits element whose
    ''' enable attribute is true and whose text is 4. AnonymousType marks it as the inline type of
    ''' that element rather than a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XSIPTrunkSigDigits

        Private enableField As Boolean

        Private valueField As String

        ''' <summary>
        ''' A Boolean with no Specified flag and no DefaultValue, so the attribute is always
        ''' written, with false written out too.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set
                Me.enableField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes this string the element's content; Nothing gives an element with no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes a softkey template: name, description, a standard flag, two clause strings and a
    ''' uuid attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XSoftkeyTemplate

        Private nameField As String

        Private descriptionField As String

        Private isStandardField As Boolean

        Private softkeyClauseField As String

        Private softkeySetClauseField As String

        Private uuidField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' With no Specified flag, isStandard is always written. A template read without this
        ''' element ends up False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isStandard() As Boolean
            Get
                Return Me.isStandardField
            End Get
            Set
                Me.isStandardField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable True changes how Nothing is sent: instead of leaving the element out, the
        ''' serializer writes it with xsi:nil set to true and reads such an element back as Nothing.
        ''' softkeySetClause below behaves the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property softkeyClause() As String
            Get
                Return Me.softkeyClauseField
            End Get
            Set
                Me.softkeyClauseField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property softkeySetClause() As String
            Get
                Return Me.softkeySetClauseField
            End Get
            Set
                Me.softkeySetClauseField = value
            End Set
        End Property

        ''' <summary>
        ''' uuid goes in an attribute of the template element. Nothing omits it, and no format is
        ''' checked here.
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
    ''' A speed-dial entry: dirn, a label, and an index carried as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XSpeeddial

        Private dirnField As String

        Private labelField As String

        Private indexField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dirn() As String
            Get
                Return Me.dirnField
            End Get
            Set
                Me.dirnField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property

        ''' <summary>
        ''' index is positiveInteger text, so by the schema 0 and negative values are out of range,
        ''' but this class stores any string unchecked.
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
    End Class

    ''' <summary>
    ''' A service entry whose members are all strings (name, description, template URL and a uuid
    ''' attribute), so any unset member is simply left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XTelecasterService

        Private nameField As String

        Private descriptionField As String

        Private templateURLField As String

        Private uuidField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Typed anyURI in the schema but held as a String, with no URI check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property templateURL() As String
            Get
                Return Me.templateURLField
            End Get
            Set
                Me.templateURLField = value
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
    End Class

    ''' <summary>
    ''' Extends XAnalogPort with two strings. The serializer writes them after the members inherited
    ''' from the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XT1Port
        Inherits XAnalogPort

        Private callerIdField As String

        Private endpointIdField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerId() As String
            Get
                Return Me.callerIdField
            End Get
            Set
                Me.callerIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endpointId() As String
            Get
                Return Me.endpointIdField
            End Get
            Set
                Me.endpointIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A named time window: start and end time of day, start and end weekday, a month and a day of
    ''' month. Each enum member is optional through its Specified flag. A period that sets only
    ''' startTime and endTime therefore leaves the day and month members unsent, as long as their
    ''' flags stay False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XTimePeriod

        Private nameField As String

        Private startTimeField As XTimeOfDay

        ''' <summary>
        ''' Paired with startTimeField; the same value-and-flag pattern repeats for endTime,
        ''' startDay, endDay and monthOfYear.
        ''' </summary>
        Private startTimeFieldSpecified As Boolean

        Private endTimeField As XTimeOfDay

        Private endTimeFieldSpecified As Boolean

        Private startDayField As XDayOfWeek

        Private startDayFieldSpecified As Boolean

        Private endDayField As XDayOfWeek

        Private endDayFieldSpecified As Boolean

        Private monthOfYearField As XMonthOfYear

        Private monthOfYearFieldSpecified As Boolean

        Private dayOfMonthField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Sent only when startTimeSpecified is True. On reading, the value and the flag are set
        ''' together when the element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startTime() As XTimeOfDay
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startTimeSpecified() As Boolean
            Get
                Return Me.startTimeFieldSpecified
            End Get
            Set
                Me.startTimeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endTime() As XTimeOfDay
            Get
                Return Me.endTimeField
            End Get
            Set
                Me.endTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endTimeSpecified() As Boolean
            Get
                Return Me.endTimeFieldSpecified
            End Get
            Set
                Me.endTimeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startDay() As XDayOfWeek
            Get
                Return Me.startDayField
            End Get
            Set
                Me.startDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDaySpecified() As Boolean
            Get
                Return Me.startDayFieldSpecified
            End Get
            Set
                Me.startDayFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endDay() As XDayOfWeek
            Get
                Return Me.endDayField
            End Get
            Set
                Me.endDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDaySpecified() As Boolean
            Get
                Return Me.endDayFieldSpecified
            End Get
            Set
                Me.endDayFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property monthOfYear() As XMonthOfYear
            Get
                Return Me.monthOfYearField
            End Get
            Set
                Me.monthOfYearField = value
            End Set
        End Property

        ''' <summary>
        ''' When False, monthOfYear is left out even if it holds a value set earlier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property monthOfYearSpecified() As Boolean
            Get
                Return Me.monthOfYearFieldSpecified
            End Get
            Set
                Me.monthOfYearFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' dayOfMonth is nonNegativeInteger text rather than an enum with a flag, so Nothing alone
        ''' marks it absent. The schema type admits 0, and this class does not limit the value to
        ''' the days of a month.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dayOfMonth() As String
            Get
                Return Me.dayOfMonthField
            End Get
            Set
                Me.dayOfMonthField = value
            End Set
        End Property
    End Class
End Namespace
