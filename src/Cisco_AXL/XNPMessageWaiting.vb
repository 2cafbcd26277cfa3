' Extends a directory number with a message waiting flag and a calling search space for the
' indicator. It is reached through the XmlInclude entries on XNPDirectoryNumber and XNumPlan.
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
    Partial Public Class XNPMessageWaiting
        Inherits XNPDirectoryNumber
        
        Private isMessageWaitingOnField As Boolean
        
        Private mwiCSSField As XCallingSearchSpace
        
        ''' <summary>
        ''' This Boolean has no Specified flag, so isMessageWaitingOn is always written, as false
        ''' when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isMessageWaitingOn() As Boolean
            Get
                Return Me.isMessageWaitingOnField
            End Get
            Set
                Me.isMessageWaitingOnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the mwiCSS element; a value is written as a nested XCallingSearchSpace
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mwiCSS() As XCallingSearchSpace
            Get
                Return Me.mwiCSSField
            End Get
            Set
                Me.mwiCSSField = value
            End Set
        End Property
    End Class
    
End Namespace
