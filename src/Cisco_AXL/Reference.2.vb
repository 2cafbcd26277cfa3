' Holds the data types for an XML web-service API. Request types pick their target through one of
' several alternative element names. Each response type wraps a single return element whose nested
' object carries the payload. The completed-event-argument types deliver the outcome of
' asynchronous calls. Requests are serialized by XmlSerializer into the namespace named on each
' type, and the reply is read back into a response whose [return] property holds the payload. An
' asynchronous completion passes an Object array whose first slot is the response, and Result
' exposes it only after the base class has checked for an error or cancellation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Response to a line lookup; it adds one return element to the shared response base, and the
    ''' XmlType namespace binds the type to the API schema so that a reply element in that namespace
    ''' deserializes into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLineRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply has no return element, so callers must test it before
        ''' reaching for directoryNumber.
        ''' </summary>
        Private returnField As GetLineResReturn
        
        ''' <summary>
        ''' The brackets are needed because Return is a keyword; the element is still written and
        ''' read as return, without a namespace prefix because of the Unqualified form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetLineResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AnonymousType marks this as an inline schema type with no XSD name of its own, so it is only
    ''' meaningful nested under the return element of GetLineRes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLineResReturn
        
        ''' <summary>
        ''' Nothing when the return element arrived empty; no default object is created.
        ''' </summary>
        Private directoryNumberField As XNPDirectoryNumber
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property directoryNumber() As XNPDirectoryNumber
            Get
                Return Me.directoryNumberField
            End Get
            Set
                Me.directoryNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a finished asynchronous location lookup; the error, cancellation flag and
    ''' user state live in AsyncCompletedEventArgs, and this class adds only typed access to the
    ''' reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values of the completed call as handed over by the caller; only slot 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to code in the same assembly; the base constructor records
        ''' exception, cancelled and userState, which RaiseExceptionIfNecessary consults later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result on a failed call throws a TargetInvocationException wrapping Error, and
        ''' on a cancelled call an InvalidOperationException, so a value is returned only for a
        ''' completed call.
        ''' </summary>
        Public ReadOnly Property Result() As GetLocationRes
            Get
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if slot 0 holds another type, yields Nothing
                ' if the slot is Nothing, and indexing fails if the array is Nothing or empty.
                Return CType(Me.results(0),GetLocationRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Location reply: the payload object sits one level down, in return and then location.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLocationRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Nothing unless the reply contained a return element.
        ''' </summary>
        Private returnField As GetLocationResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetLocationResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper, as the AnonymousType flag shows; it only exists under GetLocationRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLocationResReturn
        
        Private locationField As XLocation
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property location() As XLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous media resource group fetch; Result follows the same
    ''' error-then-cast sequence as the other completion types here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMediaResourceGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a GetMediaResourceGroupRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMediaResourceGroupRes
            Get
                ' This call must stay before the cast so that a failed or cancelled call surfaces
                ' as an exception rather than as a missing or wrong-typed value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMediaResourceGroupRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Reply holding a media resource group under its return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMediaResourceGroupRes
        Inherits APIResponse
        
        Private returnField As GetMediaResourceGroupResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetMediaResourceGroupResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline payload wrapper for GetMediaResourceGroupRes; it carries one mediaResourceGroup
    ''' element, unqualified.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMediaResourceGroupResReturn
        
        Private mediaResourceGroupField As XMediaResourceGroup
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mediaResourceGroup() As XMediaResourceGroup
            Get
                Return Me.mediaResourceGroupField
            End Get
            Set
                Me.mediaResourceGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous media resource list fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMediaResourceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMediaResourceListRes
            Get
                ' Throws for an error or cancellation before slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' InvalidCastException here means the results array was filled with a different
                ' reply type.
                Return CType(Me.results(0),GetMediaResourceListRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Reply holding a media resource list under its return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMediaResourceListRes
        Inherits APIResponse
        
        Private returnField As GetMediaResourceListResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetMediaResourceListResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper; an empty return element leaves mediaResourceList as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMediaResourceListResReturn
        
        Private mediaResourceListField As XMediaResourceList
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mediaResourceList() As XMediaResourceList
            Get
                Return Me.mediaResourceListField
            End Get
            Set
                Me.mediaResourceListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous MGCP fetch; the typed reply is available only through
    ''' Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMGCPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMGCPRes
            Get
                ' Converts a stored error or cancellation into an exception at read time, not at
                ' construction time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMGCPRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that identifies its target either by domain name or by uuid, never both: one string
    ''' value plus a selector saying which element name it is written under.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMGCPReq
        Inherits APIRequest
        
        ''' <summary>
        ''' The identifying value itself; its meaning depends entirely on ItemElementName.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Selector read by the serializer through XmlChoiceIdentifier; it must be set together
        ''' with Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType42
        
        ''' <summary>
        ''' Because two element names map to the same String type, the serializer cannot infer the
        ''' name from the value; it takes the name from ItemElementName. For example, Item = "host1"
        ''' with the selector on its domainName member writes
        ''' &lt;domainName&gt;host1&lt;/domainName&gt;. On reading, the selector is filled from
        ''' whichever element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("domainName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the selector itself out of the XML; it only steers the element name of
        ''' Item. If left unset, it keeps its default enum value and Item is written under whatever
        ''' name that value denotes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType42
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' MGCP reply; payload under return and then mgcp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMGCPRes
        Inherits APIResponse
        
        Private returnField As GetMGCPResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetMGCPResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper for GetMGCPRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMGCPResReturn
        
        Private mgcpField As XMGCP
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mgcp() As XMGCP
            Get
                Return Me.mgcpField
            End Get
            Set
                Me.mgcpField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that picks an audio source by uuid or by sourceId. XmlInclude registers
    ''' UpdateMOHAudioSourceReq with the serializer, so that derived request can be written or read
    ''' wherever this type is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateMOHAudioSourceReq)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class GetMOHAudioSourceByIDAndSourceReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Held as text even in the sourceId case, so no numeric conversion happens on this side.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Chooses between the uuid and sourceId element names for Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType48
        
        ''' <summary>
        ''' For sourceId, DataType nonNegativeInteger puts that schema type on the element while
        ''' keeping the value a String, so the caller must supply a digits-only string. For example,
        ''' Item = "3" with the selector on sourceId writes &lt;sourceId&gt;3&lt;/sourceId&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("sourceId", GetType(String), DataType:="nonNegativeInteger", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Never serialized; on deserialization it reports which of the two elements carried the
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType48
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous music-on-hold audio source fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMOHAudioSourceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMOHAudioSourceRes
            Get
                ' Throws when Error is set or Cancelled is true, so callers reading Result should
                ' catch or check those first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMOHAudioSourceRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Music-on-hold audio source reply; payload under return and then mohAudioSource.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMOHAudioSourceRes
        Inherits APIResponse
        
        Private returnField As GetMOHAudioSourceResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetMOHAudioSourceResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper for GetMOHAudioSourceRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMOHAudioSourceResReturn
        
        Private mohAudioSourceField As XMOHAudioSource
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mohAudioSource() As XMOHAudioSource
            Get
                Return Me.mohAudioSourceField
            End Get
            Set
                Me.mohAudioSourceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous device count call; Result yields the reply object, and
    ''' the count inside it is still text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNumDevicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetNumDevicesRes
            Get
                ' Throws on error or cancellation before the array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetNumDevicesRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Count request scoped by a single class element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNumDevicesReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Nothing when unset; how an absent class element is handled is left to the receiving
        ''' side.
        ''' </summary>
        Private classField As XClass
        
        ''' <summary>
        ''' The brackets escape the Class keyword; the XML element name stays class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [class]() As XClass
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Count reply whose return element is a bare value rather than a nested object, unlike the
    ''' other replies here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNumDevicesRes
        Inherits APIResponse
        
        ''' <summary>
        ''' The count is kept as text, so values beyond the Integer or Long range are not lost in
        ''' transport; callers convert it themselves, for example Long.Parse("42") gives 42.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' DataType nonNegativeInteger on a String property applies that schema type to the element
        ''' while leaving parsing to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' MustInherit, so it cannot be sent as is; derived request types reuse its selection list,
    ''' which may mix several criteria such as pattern, partition, route filter or uuid in one
    ''' request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class GetNumPlanPattern
        Inherits APIRequest
        
        ''' <summary>
        ''' Selection values in order; entry i is written under the element name in entry i of
        ''' ItemsElementName.
        ''' </summary>
        Private itemsField() As String
        
        ''' <summary>
        ''' Parallel to itemsField; both arrays must have the same length and order for each value
        ''' to get the correct element name.
        ''' </summary>
        Private itemsElementNameField() As ItemsChoiceType4
        
        ''' <summary>
        ''' Because every choice is a String, the element name comes only from the parallel array.
        ''' For example, Items = {"1000", "PartA"} with ItemsElementName members for pattern and
        ''' routePartitionName writes
        ''' &lt;pattern&gt;1000&lt;/pattern&gt;&lt;routePartitionName&gt;PartA&lt;/routePartitionName&gt;,
        ''' in that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilterId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("pattern", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As String()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this array out of the XML, so the XmlElement attribute beside it has no
        ''' effect; on reading, the serializer fills it in the order the elements arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),  _
         System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemsElementName() As ItemsChoiceType4()
            Get
                Return Me.itemsElementNameField
            End Get
            Set
                Me.itemsElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous phone fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPhoneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetPhoneRes
            Get
                ' Error or cancellation becomes an exception here, before any cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetPhoneRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that identifies a phone by name or by id, using the one-value-plus-selector pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPhoneReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Phone name or phone id, depending on ItemElementName.
        ''' </summary>
        Private itemField As String
        
        Private itemElementNameField As ItemChoiceType8
        
        ''' <summary>
        ''' For example, Item = "SEP0001" with the selector on phoneName writes
        ''' &lt;phoneName&gt;SEP0001&lt;/phoneName&gt;; switching the selector to phoneId writes the
        ''' same text under phoneId.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("phoneName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("phoneId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML; it decides the element name of Item and, after reading, reports
        ''' which one arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType8
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Phone reply; the phone object is under return and then device.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPhoneRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Nothing when the reply contained no return element.
        ''' </summary>
        Private returnField As GetPhoneResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetPhoneResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper whose single child is named device and holds the phone data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPhoneResReturn
        
        Private deviceField As XIPPhone
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property device() As XIPPhone
            Get
                Return Me.deviceField
            End Get
            Set
                Me.deviceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pilot point reply with the usual single return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPilotPointRes
        Inherits APIResponse
        
        Private returnField As GetPilotPointResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetPilotPointResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper for GetPilotPointRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPilotPointResReturn
        
        Private pilotPointField As XPilotPoint
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pilotPoint() As XPilotPoint
            Get
                Return Me.pilotPointField
            End Get
            Set
                Me.pilotPointField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous process node fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getProcessNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetProcessNodeRes
            Get
                ' Throws if the call failed or was cancelled, which keeps the cast below from
                ' running on an incomplete result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetProcessNodeRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Process node reply; payload under return and then processNode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessNodeRes
        Inherits APIResponse
        
        Private returnField As GetProcessNodeResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetProcessNodeResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper for GetProcessNodeRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessNodeResReturn
        
        Private processNodeField As XProcessNode
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property processNode() As XProcessNode
            Get
                Return Me.processNodeField
            End Get
            Set
                Me.processNodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous process node service fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getProcessNodeServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetProcessNodeServiceRes
            Get
                ' Throws for a stored error or a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Expects slot 0 to hold a GetProcessNodeServiceRes; another type there raises
                ' InvalidCastException.
                Return CType(Me.results(0),GetProcessNodeServiceRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that selects a service on a process node through a list of mixed criteria.
    ''' XmlInclude lets the serializer handle UpdateProcessNodeServiceReq where this type is
    ''' declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateProcessNodeServiceReq)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class GetProcessNodeServiceReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Typed as Object because one choice, service, is an XService while the rest are strings;
        ''' each entry must match the type declared for its element name.
        ''' </summary>
        Private itemsField() As Object
        
        ''' <summary>
        ''' Parallel element-name array; its length and order must match itemsField.
        ''' </summary>
        Private itemsElementNameField() As ItemsChoiceType16
        
        ''' <summary>
        ''' Here the element name still comes from ItemsElementName, not from the value type, since
        ''' several choices share String. For example, Items = {"node1", svc} with members for
        ''' processNodeName and service writes &lt;processNodeName&gt;node1&lt;/processNodeName&gt;
        ''' followed by a service element serialized from the XService.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("service", GetType(XService), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore overrides the XmlElement attribute, so this array is never written itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),  _
         System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemsElementName() As ItemsChoiceType16()
            Get
                Return Me.itemsElementNameField
            End Get
            Set
                Me.itemsElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Process node service reply; payload under return and then processNodeService.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessNodeServiceRes
        Inherits APIResponse
        
        Private returnField As GetProcessNodeServiceResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetProcessNodeServiceResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline wrapper for GetProcessNodeServiceRes.return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProcessNodeServiceResReturn
        
        Private processNodeServiceField As XProcessNodeService
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property processNodeService() As XProcessNodeService
            Get
                Return Me.processNodeServiceField
            End Get
            Set
                Me.processNodeServiceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous region fetch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRegionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetRegionRes
            Get
                ' Throws on error or cancellation, so a value is returned only for a completed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Expects slot 0 to hold a GetRegionRes; a Nothing slot returns Nothing, and a
                ' missing slot fails on indexing.
                Return CType(Me.results(0),GetRegionRes)
            End Get
        End Property
    End Class
    
End Namespace
