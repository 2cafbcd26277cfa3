' Adds one more call-forward element, callForwardCTIFailure, to the directory number data
' exchanged as XML. XNPDirectoryNumber and XNumPlan list this class in XmlInclude, so a member
' typed as either base can hold it and carry xsi:type in the XML. All inherited members are
' serialized before this element.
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
    Partial Public Class XNPCTIDirectoryNumber
        Inherits XNPDirectoryNumber
        
        Private callForwardCTIFailureField As XCallForwardInfo
        
        ''' <summary>
        ''' Unqualified form writes callForwardCTIFailure in no namespace. A Nothing value leaves
        ''' the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardCTIFailure() As XCallForwardInfo
            Get
                Return Me.callForwardCTIFailureField
            End Get
            Set
                Me.callForwardCTIFailureField = value
            End Set
        End Property
    End Class
    
End Namespace
