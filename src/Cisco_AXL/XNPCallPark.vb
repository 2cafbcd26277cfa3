' Represents a number plan entry whose one extra value is a text field, sent as either a
' callManagerName or a callManagerId element. Both choices are strings, so the element name cannot
' be inferred from the value. Item1 and Item1ElementName therefore work as a pair in both
' directions of serialization.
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
    Partial Public Class XNPCallPark
        Inherits XNumPlan
        
        Private itemField As String
        
        Private item1ElementNameField As Item1ChoiceType
        
        ''' <summary>
        ''' When writing, the serializer takes the element name from Item1ElementName, not from the
        ''' string. When reading, it sets Item1ElementName from the element it found, so check that
        ''' property to tell a name from an id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callManagerName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callManagerId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item1ElementName")>  _
        Public Property Item1() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set this whenever Item1 is set. XmlIgnore keeps it out of the XML, because it only names
        ''' the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item1ElementName() As Item1ChoiceType
            Get
                Return Me.item1ElementNameField
            End Get
            Set
                Me.item1ElementNameField = value
            End Set
        End Property
    End Class
    
End Namespace
