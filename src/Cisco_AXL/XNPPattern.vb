' Holds the settings shared by translation patterns, hunt pilots and route patterns: masks, prefix
' digits, dial plan, digit discard, route filter and presentation bits, for XML exchange. Being
' MustInherit, it cannot be instantiated, so its XML must carry an xsi:type naming one of the
' three XmlInclude subclasses; the serializer uses that to build the concrete object. Three choice
' members, Item1 to Item3, take either an object or its name string, with the element name picked
' from the runtime type. Nine optional settings are each paired with a Specified flag that the
' serializer checks before writing and sets after reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPTranslationPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPHuntPilot)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPRoutePattern)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public MustInherit Class XNPPattern
        Inherits XNumPlan
        
        ''' <summary>
        ''' Plain Boolean with no Specified flag, so it is always serialized, as false by default.
        ''' </summary>
        Private blockEnableField As Boolean
        
        ''' <summary>
        ''' Both transformation masks are kept as free text; nothing here checks their format.
        ''' </summary>
        Private calledPartyTransformationMaskField As String
        
        Private callingPartyTransformationMaskField As String
        
        Private useCallingPartyPhoneMaskField As XStatus
        
        ''' <summary>
        ''' Free text. Nothing omits the element, while an empty string writes an empty element,
        ''' which is different XML.
        ''' </summary>
        Private callingPartyPrefixDigitsField As String
        
        ''' <summary>
        ''' Holds either a String (dialPlanName) or an XDialPlan (dialPlan).
        ''' </summary>
        Private item1Field As Object
        
        ''' <summary>
        ''' String carrying an xs:nonNegativeInteger. It is not nullable, so Nothing omits the
        ''' element.
        ''' </summary>
        Private dialPlanWizardGenIdField As String
        
        ''' <summary>
        ''' Holds either a String (digitDiscardInstructionName) or an XDigitDiscardInstruction.
        ''' </summary>
        Private item2Field As Object
        
        Private messageWaitingField As XLampBlinkRate
        
        Private networkLocationField As XNetworkLocation
        
        ''' <summary>
        ''' Always serialized, like blockEnableField.
        ''' </summary>
        Private patternUrgencyField As Boolean
        
        Private prefixDigitsOutField As String
        
        ''' <summary>
        ''' Holds either an XRouteFilter (routeFilter) or a String (routeFilterName).
        ''' </summary>
        Private item3Field As Object
        
        Private callingLinePresentationBitField As XPresentationBit
        
        ''' <summary>
        ''' True means callingLinePresentationBit appears in the XML. Each Specified field below
        ''' follows the same rule for its own value.
        ''' </summary>
        Private callingLinePresentationBitFieldSpecified As Boolean
        
        Private callingNamePresentationBitField As XPresentationBit
        
        Private callingNamePresentationBitFieldSpecified As Boolean
        
        Private connectedLinePresentationBitField As XPresentationBit
        
        Private connectedLinePresentationBitFieldSpecified As Boolean
        
        Private connectedNamePresentationBitField As XPresentationBit
        
        Private connectedNamePresentationBitFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike blockEnableField and patternUrgencyField, this Boolean has a presence flag, the
        ''' next field.
        ''' </summary>
        Private supportOverlapSendingField As Boolean
        
        Private supportOverlapSendingFieldSpecified As Boolean
        
        Private patternPrecedenceField As XPatternPrecedence
        
        Private patternPrecedenceFieldSpecified As Boolean
        
        Private releaseCauseField As XReleaseCauseValue
        
        Private releaseCauseFieldSpecified As Boolean
        
        Private allowDeviceOverrideField As Boolean
        
        Private allowDeviceOverrideFieldSpecified As Boolean
        
        Private provideOutsideDialtoneField As Boolean
        
        Private provideOutsideDialtoneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because blockEnable has no presence flag, XML built from a new object always states
        ''' blockEnable as false unless it is set otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property blockEnable() As Boolean
            Get
                Return Me.blockEnableField
            End Get
            Set
                Me.blockEnableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the element; an empty string is written as an empty element instead.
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
        
        ''' <summary>
        ''' Same Nothing and empty-string handling as calledPartyTransformationMask.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyTransformationMask() As String
            Get
                Return Me.callingPartyTransformationMaskField
            End Get
            Set
                Me.callingPartyTransformationMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useCallingPartyPhoneMask() As XStatus
            Get
                Return Me.useCallingPartyPhoneMaskField
            End Get
            Set
                Me.useCallingPartyPhoneMaskField = value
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
        ''' For example, Item1 = "Plan1" writes &lt;dialPlanName&gt;Plan1&lt;/dialPlanName&gt;,
        ''' while an XDialPlan writes a dialPlan element. After reading, test the type before
        ''' casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dialPlanName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dialPlan", GetType(XDialPlan), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The generation id travels as text typed xs:nonNegativeInteger; the property itself
        ''' neither parses nor bounds it.
        ''' </summary>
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
        ''' A String writes digitDiscardInstructionName, and an XDigitDiscardInstruction writes
        ''' digitDiscardInstruction. Any other type makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("digitDiscardInstructionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("digitDiscardInstruction", GetType(XDigitDiscardInstruction), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A separate member with no link in this code to isMessageWaitingOn on XNPMessageWaiting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageWaiting() As XLampBlinkRate
            Get
                Return Me.messageWaitingField
            End Get
            Set
                Me.messageWaitingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkLocation() As XNetworkLocation
            Get
                Return Me.networkLocationField
            End Get
            Set
                Me.networkLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always serialized; there is no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternUrgency() As Boolean
            Get
                Return Me.patternUrgencyField
            End Get
            Set
                Me.patternUrgencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDigitsOut() As String
            Get
                Return Me.prefixDigitsOutField
            End Get
            Set
                Me.prefixDigitsOutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type: an XRouteFilter gives routeFilter, and a String gives
        ''' routeFilterName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routeFilter", GetType(XRouteFilter), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this alone leaves it out of the XML; callingLinePresentationBitSpecified must
        ''' also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLinePresentationBit() As XPresentationBit
            Get
                Return Me.callingLinePresentationBitField
            End Get
            Set
                Me.callingLinePresentationBitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Never written as an element itself; it is the switch that decides whether
        ''' callingLinePresentationBit is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callingLinePresentationBitSpecified() As Boolean
            Get
                Return Me.callingLinePresentationBitFieldSpecified
            End Get
            Set
                Me.callingLinePresentationBitFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only together with callingNamePresentationBitSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingNamePresentationBit() As XPresentationBit
            Get
                Return Me.callingNamePresentationBitField
            End Get
            Set
                Me.callingNamePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property callingNamePresentationBitSpecified() As Boolean
            Get
                Return Me.callingNamePresentationBitFieldSpecified
            End Get
            Set
                Me.callingNamePresentationBitFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only together with connectedLinePresentationBitSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedLinePresentationBit() As XPresentationBit
            Get
                Return Me.connectedLinePresentationBitField
            End Get
            Set
                Me.connectedLinePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property connectedLinePresentationBitSpecified() As Boolean
            Get
                Return Me.connectedLinePresentationBitFieldSpecified
            End Get
            Set
                Me.connectedLinePresentationBitFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only together with connectedNamePresentationBitSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedNamePresentationBit() As XPresentationBit
            Get
                Return Me.connectedNamePresentationBitField
            End Get
            Set
                Me.connectedNamePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property connectedNamePresentationBitSpecified() As Boolean
            Get
                Return Me.connectedNamePresentationBitFieldSpecified
            End Get
            Set
                Me.connectedNamePresentationBitFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike blockEnable and patternUrgency, this Boolean is optional. Unless
        ''' supportOverlapSendingSpecified is True, it is not sent, even when its value is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property supportOverlapSending() As Boolean
            Get
                Return Me.supportOverlapSendingField
            End Get
            Set
                Me.supportOverlapSendingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads back as True only when the element was present in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supportOverlapSendingSpecified() As Boolean
            Get
                Return Me.supportOverlapSendingFieldSpecified
            End Get
            Set
                Me.supportOverlapSendingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when patternPrecedenceSpecified is True. The member of the same name on
        ''' XNPDirectoryNumber is a separate property, since neither class inherits from the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternPrecedence() As XPatternPrecedence
            Get
                Return Me.patternPrecedenceField
            End Get
            Set
                Me.patternPrecedenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property patternPrecedenceSpecified() As Boolean
            Get
                Return Me.patternPrecedenceFieldSpecified
            End Get
            Set
                Me.patternPrecedenceFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with releaseCauseSpecified in the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property releaseCause() As XReleaseCauseValue
            Get
                Return Me.releaseCauseField
            End Get
            Set
                Me.releaseCauseField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property releaseCauseSpecified() As Boolean
            Get
                Return Me.releaseCauseFieldSpecified
            End Get
            Set
                Me.releaseCauseFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Boolean. A False value with allowDeviceOverrideSpecified True writes an
        ''' explicit false, while Specified False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property allowDeviceOverride() As Boolean
            Get
                Return Me.allowDeviceOverrideField
            End Get
            Set
                Me.allowDeviceOverrideField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property allowDeviceOverrideSpecified() As Boolean
            Get
                Return Me.allowDeviceOverrideFieldSpecified
            End Get
            Set
                Me.allowDeviceOverrideFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same optional rule, through provideOutsideDialtoneSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property provideOutsideDialtone() As Boolean
            Get
                Return Me.provideOutsideDialtoneField
            End Get
            Set
                Me.provideOutsideDialtoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, False here means the element was absent and provideOutsideDialtone is
        ''' just the default False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property provideOutsideDialtoneSpecified() As Boolean
            Get
                Return Me.provideOutsideDialtoneFieldSpecified
            End Get
            Set
                Me.provideOutsideDialtoneFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
