' Root of the number plan type family. It holds the pattern, description, usage, partition and
' uuid common to every entry. Through its XmlInclude list it tells the serializer about each
' subclass, so a member typed as XNumPlan can carry any of them, tagged with xsi:type. Being
' MustInherit, it is never created directly, so deserialization needs the xsi:type to choose the
' concrete class. Its members are written before those of any subclass.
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPDirectoryNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCallPickupGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPConference)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPTranslationPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPHuntPilot)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPRoutePattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPMessageWaiting)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCallPark)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCTIDirectoryNumber)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public MustInherit Class XNumPlan
        
        ''' <summary>
        ''' Pattern text is stored as given; nothing here validates it.
        ''' </summary>
        Private patternField As String
        
        Private descriptionField As String
        
        Private usageField As XPatternUsage
        
        ''' <summary>
        ''' Holds either a String (routePartitionName) or an XRoutePartition (routePartition).
        ''' </summary>
        Private itemField As Object
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As String
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property usage() As XPatternUsage
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, Item = "Internal" writes
        ''' &lt;routePartitionName&gt;Internal&lt;/routePartitionName&gt;. Nothing writes neither
        ''' element, and any other type makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a uuid attribute on the entry's own element rather than as a child element;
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
    
End Namespace
