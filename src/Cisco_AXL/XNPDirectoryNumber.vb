' Models a directory number as a number plan entry, carrying call forward settings, hold audio
' source ids, an alerting name, voice mail and shared line settings for XML exchange. Four
' settings are choices between a full object and a name string, held in Object-typed Item
' properties; the element name follows the runtime type of the value. Three settings are paired
' with a Specified flag that decides whether they appear at all. The XmlInclude entries let a
' member typed as this class carry an XNPMessageWaiting or XNPCTIDirectoryNumber instance, tagged
' by xsi:type.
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPMessageWaiting)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCTIDirectoryNumber)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class XNPDirectoryNumber
        Inherits XNumPlan
        
        ''' <summary>
        ''' Holds either an XAARNeighborhood or a String. Any other type makes serialization fail,
        ''' because only those two element mappings exist.
        ''' </summary>
        Private item1Field As Object
        
        ''' <summary>
        ''' Each of the nine forward settings below is written as its own element when non-Nothing
        ''' and skipped when Nothing. They are independent; nothing in this class keeps them
        ''' consistent with one another.
        ''' </summary>
        Private callForwardAllField As XCallForwardInfo
        
        Private callForwardBusyField As XCallForwardInfo
        
        Private callForwardBusyIntField As XCallForwardInfo
        
        Private callForwardNoAnswerField As XCallForwardInfo
        
        Private callForwardNoAnswerIntField As XCallForwardInfo
        
        Private callForwardNoCoverageField As XCallForwardInfo
        
        Private callForwardNoCoverageIntField As XCallForwardInfo
        
        Private callForwardOnFailureField As XCallForwardInfo
        
        Private callForwardAlternatePartyField As XCallForwardInfo
        
        ''' <summary>
        ''' Holds either a String (callPickupGroupName) or an XNPCallPickupGroup (callPickupGroup).
        ''' </summary>
        Private item2Field As Object
        
        Private autoAnswerField As XAutoAnswer
        
        ''' <summary>
        ''' Records whether autoAnswer is present. The serializer writes autoAnswer only when this
        ''' is True, and sets it to True when it reads the element.
        ''' </summary>
        Private autoAnswerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a String so it holds exactly the text of an xs:nonNegativeInteger element; see
        ''' the property for how Nothing is written.
        ''' </summary>
        Private networkHoldMOHAudioSourceIdField As String
        
        Private userHoldMOHAudioSourceIdField As String
        
        ''' <summary>
        ''' Not nullable in the XML mapping, so Nothing omits its element.
        ''' </summary>
        Private cfaCSSClauseField As String
        
        Private alertingNameField As String
        
        ''' <summary>
        ''' Holds either an XNPDirectoryNumberShareLineAppearanceCSS or a String.
        ''' </summary>
        Private item3Field As Object
        
        ''' <summary>
        ''' Holds either an XVoiceMailProfile or a String.
        ''' </summary>
        Private item4Field As Object
        
        Private patternPrecedenceField As XPatternPrecedence
        
        ''' <summary>
        ''' Presence flag for patternPrecedence, following the same rule as
        ''' autoAnswerFieldSpecified.
        ''' </summary>
        Private patternPrecedenceFieldSpecified As Boolean
        
        Private releaseCauseField As XReleaseCauseValue
        
        ''' <summary>
        ''' Presence flag for releaseCause, following the same rule as autoAnswerFieldSpecified.
        ''' </summary>
        Private releaseCauseFieldSpecified As Boolean
        
        ''' <summary>
        ''' For example, Item1 = "Default" writes
        ''' &lt;aarNeighborhoodName&gt;Default&lt;/aarNeighborhoodName&gt;, while an
        ''' XAARNeighborhood instance writes an aarNeighborhood element. On read, the element name
        ''' decides which type lands here, so test the type before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aarNeighborhood", GetType(XAARNeighborhood), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("aarNeighborhoodName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' No element name is given, so the element takes the property name. Renaming this
        ''' property, or any of the other forward properties, renames its XML element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardAll() As XCallForwardInfo
            Get
                Return Me.callForwardAllField
            End Get
            Set
                Me.callForwardAllField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardBusy() As XCallForwardInfo
            Get
                Return Me.callForwardBusyField
            End Get
            Set
                Me.callForwardBusyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Int variants are separate elements with their own values; setting callForwardBusy
        ''' does not fill callForwardBusyInt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardBusyInt() As XCallForwardInfo
            Get
                Return Me.callForwardBusyIntField
            End Get
            Set
                Me.callForwardBusyIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoAnswer() As XCallForwardInfo
            Get
                Return Me.callForwardNoAnswerField
            End Get
            Set
                Me.callForwardNoAnswerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoAnswerInt() As XCallForwardInfo
            Get
                Return Me.callForwardNoAnswerIntField
            End Get
            Set
                Me.callForwardNoAnswerIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoCoverage() As XCallForwardInfo
            Get
                Return Me.callForwardNoCoverageField
            End Get
            Set
                Me.callForwardNoCoverageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoCoverageInt() As XCallForwardInfo
            Get
                Return Me.callForwardNoCoverageIntField
            End Get
            Set
                Me.callForwardNoCoverageIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardOnFailure() As XCallForwardInfo
            Get
                Return Me.callForwardOnFailureField
            End Get
            Set
                Me.callForwardOnFailureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardAlternateParty() As XCallForwardInfo
            Get
                Return Me.callForwardAlternatePartyField
            End Get
            Set
                Me.callForwardAlternatePartyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type: a String becomes callPickupGroupName, and an XNPCallPickupGroup
        ''' becomes callPickupGroup, written with its own name and members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callPickupGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callPickupGroup", GetType(XNPCallPickupGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting autoAnswer alone does not put it in the XML; autoAnswerSpecified must also be
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property autoAnswer() As XAutoAnswer
            Get
                Return Me.autoAnswerField
            End Get
            Set
                Me.autoAnswerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls and reports whether
        ''' autoAnswer appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property autoAnswerSpecified() As Boolean
            Get
                Return Me.autoAnswerFieldSpecified
            End Get
            Set
                Me.autoAnswerFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because IsNullable is True, Nothing is written as an element marked xsi:nil rather than
        ''' omitted, and a nil element reads back as Nothing. DataType maps the text to
        ''' xs:nonNegativeInteger.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property networkHoldMOHAudioSourceId() As String
            Get
                Return Me.networkHoldMOHAudioSourceIdField
            End Get
            Set
                Me.networkHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Nothing handling and schema type as networkHoldMOHAudioSourceId.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not nullable, so a Nothing value omits the element entirely, unlike alertingName below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cfaCSSClause() As String
            Get
                Return Me.cfaCSSClauseField
            End Get
            Set
                Me.cfaCSSClauseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is written as a nil element, so the XML distinguishes an explicit empty value
        ''' from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property alertingName() As String
            Get
                Return Me.alertingNameField
            End Get
            Set
                Me.alertingNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type between a shareLineAppearanceCSS object and a
        ''' shareLineAppearanceCSSName string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("shareLineAppearanceCSS", GetType(XNPDirectoryNumberShareLineAppearanceCSS), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("shareLineAppearanceCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type between a voiceMailProfile object and a voiceMailProfileName
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("voiceMailProfile", GetType(XVoiceMailProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("voiceMailProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item4() As Object
            Get
                Return Me.item4Field
            End Get
            Set
                Me.item4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when patternPrecedenceSpecified is True; otherwise the value set here is
        ''' ignored on output.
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
        
        ''' <summary>
        ''' Read back as True only when a patternPrecedence element was present.
        ''' </summary>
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
        ''' Written only when releaseCauseSpecified is True.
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
        
        ''' <summary>
        ''' After deserializing, check this before relying on releaseCause. When it is False, the
        ''' element was absent and releaseCause holds its type's default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property releaseCauseSpecified() As Boolean
            Get
                Return Me.releaseCauseFieldSpecified
            End Get
            Set
                Me.releaseCauseFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
