' Wraps a route pattern destination as an inline XML type holding one of four choices: a gateway
' or a route list, each either as a name string or as a full object. Two choices share the String
' type, so the value alone cannot name its element, and ItemElementName must be set alongside
' Item.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class XNPRoutePatternDestination
        
        Private itemField As Object
        
        Private itemElementNameField As ItemChoiceType3
        
        ''' <summary>
        ''' For example, Item = "GW1" with ItemElementName set to the gatewayName choice writes
        ''' &lt;gatewayName&gt;GW1&lt;/gatewayName&gt;; with the routeListName choice it writes
        ''' &lt;routeListName&gt;GW1&lt;/routeListName&gt;. The value must be of the type mapped to
        ''' the chosen element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gatewayName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("gateway", GetType(XDevice), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeListName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeList", GetType(XRouteList), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer fills this in on read, telling which of the four elements was found.
        ''' XmlIgnore keeps it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType3
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
End Namespace
