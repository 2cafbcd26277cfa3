' Adds a hunt destination and two hunt forward settings to the shared pattern fields of
' XNPPattern, for XML exchange. The destination object wraps a choice between a hunt list and a
' hunt list name. All inherited XNPPattern and XNumPlan members are serialized before these three
' elements. Both XNPPattern and XNumPlan list this class in XmlInclude, so it can travel under
' either base type.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class XNPHuntPilot
        Inherits XNPPattern
        
        Private destinationField As XNPHuntPilotDestination
        
        Private forwardHuntBusyField As XHuntForwardInfo
        
        Private forwardHuntNoAnswerField As XHuntForwardInfo
        
        ''' <summary>
        ''' Holds the XNPHuntPilotDestination wrapper, so the hunt list choice appears nested inside
        ''' a destination element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As XNPHuntPilotDestination
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No element name is given, so the element is written and read as ForwardHuntBusy,
        ''' capitalised like the property. Renaming the property changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ForwardHuntBusy() As XHuntForwardInfo
            Get
                Return Me.forwardHuntBusyField
            End Get
            Set
                Me.forwardHuntBusyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also named from the property, as ForwardHuntNoAnswer. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ForwardHuntNoAnswer() As XHuntForwardInfo
            Get
                Return Me.forwardHuntNoAnswerField
            End Get
            Set
                Me.forwardHuntNoAnswerField = value
            End Set
        End Property
    End Class
    
End Namespace
