' Adds a calling search space choice to the shared pattern fields. It is named Item4, continuing
' the Item1 to Item3 numbering of XNPPattern.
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
    Partial Public Class XNPTranslationPattern
        Inherits XNPPattern
        
        Private item4Field As Object
        
        ''' <summary>
        ''' A String writes callingSearchSpaceName, and an XCallingSearchSpace writes
        ''' callingSearchSpace. The element is written after all inherited XNPPattern elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item4() As Object
            Get
                Return Me.item4Field
            End Get
            Set
                Me.item4Field = value
            End Set
        End Property
    End Class
    
End Namespace
