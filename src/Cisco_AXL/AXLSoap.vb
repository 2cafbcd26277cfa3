' Maps elements and attributes of the XML namespace declared on each type onto plain classes, so
' that System.Xml.Serialization.XmlSerializer can turn SOAP message bodies into objects and back.
' Each class keeps private backing fields behind pass-through properties that hold no logic, so
' all behaviour comes from the serialization attributes. Those attributes fix each element or
' attribute name, whether a member is written as a child element or as an attribute, its XML
' Schema data type, and which concrete types an Object-typed member may hold. Optional value-type
' members are paired with an XmlIgnore'd Boolean ending in Specified, which the serializer checks
' before writing the value and sets after reading it. XDevice is the base of the device classes
' such as XCTIRoutePoint, and its XmlInclude list lets a member declared as XDevice carry any of
' those subclasses.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' One member entry that refers to a route partition in one of three forms (its name, its id,
    ''' or a full XRoutePartition), together with an index attribute. Item carries the value and
    ''' ItemElementName records which of the three elements it came from or should be written as.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XCallingSearchSpaceMember
        
        ''' <summary>
        ''' Holds whichever of the three choice elements was read or will be written.
        ''' routePartitionName and routePartitionId both map to String, so the runtime type alone
        ''' cannot tell the serializer which tag to use, and ItemElementName settles it. For
        ''' example, Item = "abc" with ItemElementName naming routePartitionId is written as a
        ''' routePartitionId element containing abc, while the same string with routePartitionName
        ''' produces a routePartitionName element instead.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Choice identifier for Item, kept out of the XML itself by XmlIgnore. While reading, the
        ''' serializer sets it to record which element appeared; while writing, it reads it to pick
        ''' the tag. When Item is an XRoutePartition it has to name routePartition, because a value
        ''' whose type does not match the chosen element cannot be serialized.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType1
        
        ''' <summary>
        ''' Written as the index attribute with schema type positiveInteger, but held as text. This
        ''' class does no numeric check, so a value such as "0" is stored and carried here even
        ''' though that schema type starts at 1.
        ''' </summary>
        Private indexField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType1
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XCallManager
        
        ''' <summary>
        ''' Describes one call manager: its name and description, its auto-registration and port
        ''' settings, the process node it is tied to, and uuid and ctiid attributes. Every member
        ''' here is written as an unqualified child element except uuid and ctiid, which become
        ''' attributes.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Nested settings object. When it is Nothing, the autoRegistration element is left out of
        ''' the output rather than written empty.
        ''' </summary>
        Private autoRegistrationField As XCallManagerAutoRegistration
        
        ''' <summary>
        ''' Port settings held in the anonymous XCallManagerPorts type. When it is Nothing, no ports
        ''' element is written.
        ''' </summary>
        Private portsField As XCallManagerPorts
        
        ''' <summary>
        ''' Either a process node name (String, written as processNodeName) or a full XProcessNode
        ''' (written as processNode). The serializer picks the tag from the runtime type, so no
        ''' choice identifier is needed here. After reading, callers must check which of the two
        ''' types arrived before casting.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Emitted as an attribute of the enclosing element. The text is passed through unchanged,
        ''' with no format check in this class.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' Attribute of schema type nonNegativeInteger, so "0" is in range here. This differs from
        ''' the ctiid on XDevice, whose positiveInteger type starts at 1.
        ''' </summary>
        Private ctiidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property autoRegistration() As XCallManagerAutoRegistration
            Get
                Return Me.autoRegistrationField
            End Get
            Set
                Me.autoRegistrationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ports() As XCallManagerPorts
            Get
                Return Me.portsField
            End Get
            Set
                Me.portsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XCallManagerMember
        
        ''' <summary>
        ''' References a call manager either by name (String, tag callManagerName) or as a full
        ''' XCallManager (tag callManager). The runtime type alone selects the tag. Any other type
        ''' assigned here has no matching element, so serialization fails.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Attribute typed nonNegativeInteger in the schema and kept as a string. This class only
        ''' carries the value and does not sort or compare members by it.
        ''' </summary>
        Private priorityField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callManagerName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callManager", GetType(XCallManager), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XCallManagerPorts
        
        ''' <summary>
        ''' Because AnonymousType is True, this is the inline content of XCallManager's ports
        ''' element and has no schema type name of its own. The three counters are
        ''' nonNegativeInteger elements held as strings, so no range check happens on assignment,
        ''' and any of them left as Nothing is simply omitted from the output.
        ''' </summary>
        Private analogAccessPortField As String
        
        Private digitalAccessPortField As String
        
        Private ethernetPhonePortField As String
        
        ''' <summary>
        ''' Nested MGCP port pair. When it is Nothing, the mgcpPorts element is not written at all.
        ''' </summary>
        Private mgcpPortsField As XCallManagerPortsMgcpPorts
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property analogAccessPort() As String
            Get
                Return Me.analogAccessPortField
            End Get
            Set
                Me.analogAccessPortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property digitalAccessPort() As String
            Get
                Return Me.digitalAccessPortField
            End Get
            Set
                Me.digitalAccessPortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property ethernetPhonePort() As String
            Get
                Return Me.ethernetPhonePortField
            End Get
            Set
                Me.ethernetPhonePortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mgcpPorts() As XCallManagerPortsMgcpPorts
            Get
                Return Me.mgcpPortsField
            End Get
            Set
                Me.mgcpPortsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XCallManagerPortsMgcpPorts
        
        ''' <summary>
        ''' Inline content of the mgcpPorts element (AnonymousType). It holds the listen value and
        ''' the keepAlive value as nonNegativeInteger strings.
        ''' </summary>
        Private listenField As String
        
        ''' <summary>
        ''' Same rules as listen: the value is a string, it is not validated here, and it is omitted
        ''' when Nothing.
        ''' </summary>
        Private keepAliveField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property listen() As String
            Get
                Return Me.listenField
            End Get
            Set
                Me.listenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property keepAlive() As String
            Get
                Return Me.keepAliveField
            End Get
            Set
                Me.keepAliveField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XCMCInfo
        
        ''' <summary>
        ''' Pairs a code with a description and a uuid attribute. The code and description are plain
        ''' text elements, and all three are omitted when Nothing.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XCTIRoutePoint
        Inherits XDevice
        
        ''' <summary>
        ''' Adds only a lines collection to everything inherited from XDevice. Because XDevice lists
        ''' this class in its XmlInclude attributes, an XCTIRoutePoint assigned to a member typed
        ''' XDevice is written with an xsi:type naming it and is read back as this class.
        ''' </summary>
        Private linesField As XCTIRoutePointLines
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lines() As XCTIRoutePointLines
            Get
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XCTIRoutePointLines
        
        ''' <summary>
        ''' Mixed list of line references. Each array entry picks its tag from its runtime type:
        ''' XNumplanIdentifier gives lineIdentifier, XLine gives line, and XLineId gives lineId.
        ''' Entries are written in array order, so an array holding an XLine followed by an XLineId
        ''' produces a line element and then a lineId element. Entries of any other type cannot be
        ''' serialized.
        ''' </summary>
        Private itemsField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lineIdentifier", GetType(XNumplanIdentifier), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("line", GetType(XLine), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineId", GetType(XLineId), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDateRule
        
        ''' <summary>
        ''' The DefaultValue of y_M_d makes the serializer omit the dateFormat element whenever the
        ''' field equals that member. Reading does not apply the default, so an absent element
        ''' leaves the field at its type's default value.
        ''' </summary>
        Private dateFormatField As XDateRuleDateFormat
        
        ''' <summary>
        ''' Either a fixed default date (Date, tag default, schema type date) or the defaultNow flag
        ''' (Boolean). The runtime type decides the tag: Item = True writes a defaultNow element
        ''' containing true, a Date writes a default element, and Nothing writes neither.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Lower bound, written with the schema type date, so only the calendar day is emitted and
        ''' any time of day on the value is dropped. The element is written only when minSpecified
        ''' is True, so setting min alone changes nothing in the output.
        ''' </summary>
        Private minField As Date
        
        ''' <summary>
        ''' The serializer sets this to True when it reads a min element. That is the only way to
        ''' tell an absent min from Date's default value.
        ''' </summary>
        Private minFieldSpecified As Boolean
        
        ''' <summary>
        ''' Upper bound, following the same rules as min: only the date part is written, and only
        ''' when maxSpecified is True.
        ''' </summary>
        Private maxField As Date
        
        ''' <summary>
        ''' Set to True on reading when max is present. It must be set to True by the caller before
        ''' writing for max to appear.
        ''' </summary>
        Private maxFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum-valued restriction. Being a value type it can never be Nothing, so its presence is
        ''' governed by restrictToSpecified instead.
        ''' </summary>
        Private restrictToField As XDateRuleRestrictTo
        
        ''' <summary>
        ''' When this is False, restrictTo is left out on write whatever value it holds.
        ''' </summary>
        Private restrictToFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(XDateRuleDateFormat.y_M_d)>  _
        Public Property dateFormat() As XDateRuleDateFormat
            Get
                Return Me.dateFormatField
            End Get
            Set
                Me.dateFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("default", GetType(Date), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date"),  _
         System.Xml.Serialization.XmlElementAttribute("defaultNow", GetType(Boolean), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
        Public Property min() As Date
            Get
                Return Me.minField
            End Get
            Set
                Me.minField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property minSpecified() As Boolean
            Get
                Return Me.minFieldSpecified
            End Get
            Set
                Me.minFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
        Public Property max() As Date
            Get
                Return Me.maxField
            End Get
            Set
                Me.maxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property maxSpecified() As Boolean
            Get
                Return Me.maxFieldSpecified
            End Get
            Set
                Me.maxFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property restrictTo() As XDateRuleRestrictTo
            Get
                Return Me.restrictToField
            End Get
            Set
                Me.restrictToField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property restrictToSpecified() As Boolean
            Get
                Return Me.restrictToFieldSpecified
            End Get
            Set
                Me.restrictToFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDateTimeSetting
        
        ''' <summary>
        ''' Groups a name, a date template string, a timeZone element and a uuid attribute. The name
        ''' and date template are plain text elements, and uuid is written as an attribute.
        ''' </summary>
        Private nameField As String
        
        Private dateTemplateField As String
        
        Private timeZoneField As XTimeZone
        
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateTemplate() As String
            Get
                Return Me.dateTemplateField
            End Get
            Set
                Me.dateTemplateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timeZone() As XTimeZone
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XPhoneProfile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Gateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Device)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Phone)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XSIPTrunk)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XServerDevice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XCTIRoutePoint)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XMGCPEndpoint)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XDigitalGateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XPhone)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XGateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XIPPhone)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Trunk)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XPRIGateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XT1Gateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XProfile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XBRIGateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XAnalogGateway)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XVoiceMailPort))>  _
    Public Class XDevice
        
        ''' <summary>
        ''' Base of every device class named in this type's XmlInclude attributes. That list is what
        ''' lets the serializer write those subclasses, tagged with xsi:type, wherever an XDevice is
        ''' declared, and rebuild the right subclass on reading; a subclass not in the list cannot
        ''' pass through an XDevice-typed member. The name element has the schema type Name.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The field is typed Object while the product property exposes it as String. The getter's
        ''' implicit conversion compiles only because Option Strict is Off for this file.
        ''' </summary>
        Private productField As Object
        
        Private modelInfoField As String
        
        ''' <summary>
        ''' Exposed through the bracketed property [class] because class is a reserved word in
        ''' Visual Basic. The brackets do not appear in the XML element name.
        ''' </summary>
        Private classField As XClass
        
        Private protocolField As XDeviceProtocol
        
        Private protocolSideField As XProtocolSide
        
        ''' <summary>
        ''' Written under the tag callingSearchSpaceName, not the property name. Renaming the
        ''' property leaves the XML unchanged, but editing the attribute's string changes the wire
        ''' format. The value is a name reference only, with schema type Name.
        ''' </summary>
        Private callingSearchSpaceField As String
        
        ''' <summary>
        ''' Written as devicePoolName. Like callingSearchSpace, this property carries a name
        ''' reference as a string rather than a nested object.
        ''' </summary>
        Private devicePoolField As String
        
        ''' <summary>
        ''' Enum value, emitted only when networkLocationSpecified is True, since a value type
        ''' cannot signal absence by being Nothing.
        ''' </summary>
        Private networkLocationField As XNetworkLocation
        
        ''' <summary>
        ''' Set to True by the serializer when networkLocation is read. It must be set to True
        ''' before writing for networkLocation to be emitted.
        ''' </summary>
        Private networkLocationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as locationName, a plain name reference.
        ''' </summary>
        Private locationField As String
        
        ''' <summary>
        ''' Written as mediaResourceListName, a plain name reference.
        ''' </summary>
        Private mediaResourceListField As String
        
        ''' <summary>
        ''' Audio source id held as a nonNegativeInteger string. It is omitted when Nothing, with no
        ''' range check here.
        ''' </summary>
        Private networkHoldMOHAudioSourceIdField As String
        
        Private userHoldMOHAudioSourceIdField As String
        
        ''' <summary>
        ''' Written as automatedAlternateRoutingCSSName. As with the other Name-suffixed tags, the
        ''' XML name comes from the attribute, not the property.
        ''' </summary>
        Private automatedAlternateRoutingCSSField As String
        
        ''' <summary>
        ''' Either a name (String, tag aarNeighborhoodName) or a full XAARNeighborhood (tag
        ''' aarNeighborhood), chosen by runtime type.
        ''' </summary>
        Private aarNeighborhoodField As Object
        
        Private loadInformationField As XLoadInformation
        
        ''' <summary>
        ''' Carries a raw XML element instead of a typed object, so its inner structure is neither
        ''' modelled nor checked by these classes. It is passed through as a DOM node.
        ''' </summary>
        Private vendorConfigField As System.Xml.XmlElement
        
        Private versionStampField As String
        
        ''' <summary>
        ''' Boolean value type, so it is written only when traceFlagSpecified is True. Without that
        ''' flag, both True and False are left out alike.
        ''' </summary>
        Private traceFlagField As Boolean
        
        ''' <summary>
        ''' Filled in by the serializer on reading to show that traceFlag was present. The caller
        ''' must set it before writing.
        ''' </summary>
        Private traceFlagFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer value that is written only when mlppDomainIdSpecified is True. With the flag
        ''' False, a stored 0 and an unset value look identical in the output.
        ''' </summary>
        Private mlppDomainIdField As Integer
        
        Private mlppDomainIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum value, gated by mlppIndicationStatusSpecified in the same way.
        ''' </summary>
        Private mlppIndicationStatusField As XStatus
        
        Private mlppIndicationStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum value, gated by preemptionSpecified in the same way.
        ''' </summary>
        Private preemptionField As XPreemption
        
        Private preemptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' DefaultValue True means the element is omitted whenever the value is True. A new XDevice
        ''' starts with False, which differs from that default, so it is written out as false until
        ''' the caller sets it to True. On reading, a missing element is not replaced by True, so
        ''' the field stays False.
        ''' </summary>
        Private retryVideoCallAsAudioField As Boolean
        
        ''' <summary>
        ''' Attribute with schema type positiveInteger, held as text and not range-checked here.
        ''' </summary>
        Private ctiidField As String
        
        ''' <summary>
        ''' uuid is written as an attribute, not a child element, and is omitted when Nothing.
        ''' </summary>
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product() As String
            Get
                ' Returns the Object field through an implicit conversion to String, which is
                ' allowed only because Option Strict is Off.
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("modelInfo", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property modelInfo() As String
            Get
                Return Me.modelInfoField
            End Get
            Set
                Me.modelInfoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [class]() As XClass
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property protocol() As XDeviceProtocol
            Get
                Return Me.protocolField
            End Get
            Set
                Me.protocolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property protocolSide() As XProtocolSide
            Get
                Return Me.protocolSideField
            End Get
            Set
                Me.protocolSideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property callingSearchSpace() As String
            Get
                Return Me.callingSearchSpaceField
            End Get
            Set
                Me.callingSearchSpaceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("devicePoolName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property devicePool() As String
            Get
                Return Me.devicePoolField
            End Get
            Set
                Me.devicePoolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkLocation() As XNetworkLocation
            Get
                Return Me.networkLocationField
            End Get
            Set
                Me.networkLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property networkLocationSpecified() As Boolean
            Get
                Return Me.networkLocationFieldSpecified
            End Get
            Set
                Me.networkLocationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("locationName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("mediaResourceListName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mediaResourceList() As String
            Get
                Return Me.mediaResourceListField
            End Get
            Set
                Me.mediaResourceListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property networkHoldMOHAudioSourceId() As String
            Get
                Return Me.networkHoldMOHAudioSourceIdField
            End Get
            Set
                Me.networkHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("automatedAlternateRoutingCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property automatedAlternateRoutingCSS() As String
            Get
                Return Me.automatedAlternateRoutingCSSField
            End Get
            Set
                Me.automatedAlternateRoutingCSSField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("aarNeighborhoodName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("aarNeighborhood", GetType(XAARNeighborhood), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aarNeighborhood() As Object
            Get
                Return Me.aarNeighborhoodField
            End Get
            Set
                Me.aarNeighborhoodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loadInformation() As XLoadInformation
            Get
                Return Me.loadInformationField
            End Get
            Set
                Me.loadInformationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vendorConfig() As System.Xml.XmlElement
            Get
                Return Me.vendorConfigField
            End Get
            Set
                Me.vendorConfigField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versionStamp() As String
            Get
                Return Me.versionStampField
            End Get
            Set
                Me.versionStampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property traceFlag() As Boolean
            Get
                Return Me.traceFlagField
            End Get
            Set
                Me.traceFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property traceFlagSpecified() As Boolean
            Get
                Return Me.traceFlagFieldSpecified
            End Get
            Set
                Me.traceFlagFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppDomainId() As Integer
            Get
                Return Me.mlppDomainIdField
            End Get
            Set
                Me.mlppDomainIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mlppDomainIdSpecified() As Boolean
            Get
                Return Me.mlppDomainIdFieldSpecified
            End Get
            Set
                Me.mlppDomainIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppIndicationStatus() As XStatus
            Get
                Return Me.mlppIndicationStatusField
            End Get
            Set
                Me.mlppIndicationStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mlppIndicationStatusSpecified() As Boolean
            Get
                Return Me.mlppIndicationStatusFieldSpecified
            End Get
            Set
                Me.mlppIndicationStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property preemption() As XPreemption
            Get
                Return Me.preemptionField
            End Get
            Set
                Me.preemptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preemptionSpecified() As Boolean
            Get
                Return Me.preemptionFieldSpecified
            End Get
            Set
                Me.preemptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property retryVideoCallAsAudio() As Boolean
            Get
                Return Me.retryVideoCallAsAudioField
            End Get
            Set
                Me.retryVideoCallAsAudioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property ctiid() As String
            Get
                Return Me.ctiidField
            End Get
            Set
                Me.ctiidField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
End Namespace
