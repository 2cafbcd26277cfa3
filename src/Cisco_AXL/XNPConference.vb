' Extends the common number plan data with a single mixer element, written after the inherited
' elements; uuid stays an attribute on the same element.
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
    Partial Public Class XNPConference
        Inherits XNumPlan
        
        Private mixerField As XMixer
        
        ''' <summary>
        ''' Left Nothing, the mixer element is not written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mixer() As XMixer
            Get
                Return Me.mixerField
            End Get
            Set
                Me.mixerField = value
            End Set
        End Property
    End Class
    
End Namespace
