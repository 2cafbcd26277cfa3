' Defines the client-side data shapes for a group of list, remove and lookup calls of an XML
' web-service API. Request classes derive from APIRequest or ListBySearchString and carry the
' query fields; response classes derive from APIResponse and carry their items under one element
' named return. Each CompletedEventArgs class holds the outcome of an asynchronous call: whoever
' completes the call passes in the results array, any exception and the cancel flag, and Result
' rethrows a failure before casting the first slot to the matching response type. XmlSerializer
' does all mapping from the attributes: type namespace, unqualified children, wrapped arrays,
' uuid-style attributes and choice elements picked by an ignored selector. No state is shared
' between classes; each instance is a plain property bag filled by the caller or by the
' serializer.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Event data handed to the completion handler of the listPhoneByDescription asynchronous call.
    ''' The base class keeps the error, the cancel flag and the user state; this class adds only the
    ''' raw results array and a typed view of its first slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listPhoneByDescriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array reference passed in by the code that completed the call. Result reads only index
        ''' 0, so after a successful call the array must hold at least one element or Result throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args. The exception and cancelled
        ''' flag go straight to the base class, which is exactly what RaiseExceptionIfNecessary
        ''' checks later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListPhoneByDescriptionRes
            Get
                ' Runs before any cast: if the base holds an exception it is rethrown wrapped in a
                ' TargetInvocationException, and if the call was cancelled
                ' InvalidOperationException is raised. Handlers that want to avoid the throw
                ' should test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' CType from Object is a checked cast: a Nothing slot yields Nothing, while an
                ' object of any other type throws InvalidCastException.
                Return CType(Me.results(0),ListPhoneByDescriptionRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for the description search. It declares nothing of its own, so every field and
    ''' serialization rule comes from ListBySearchString; only the XML type name under the declared
    ''' namespace differs.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneByDescriptionReq
        Inherits ListBySearchString
    End Class
    
    ''' <summary>
    ''' Response for the description search. Its items live in the return array inherited from
    ''' ListPhoneResponse; the separate type exists so the completion args can expose a strongly
    ''' typed Result.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneByDescriptionRes
        Inherits ListPhoneResponse
    End Class
    
    ''' <summary>
    ''' Same shape as the description completion args, but Result casts to ListPhoneByNameRes, so a
    ''' results array whose first slot holds a ListPhoneByDescriptionRes would fail that cast even
    ''' though both share a base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listPhoneByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only at index 0 by Result; the array is kept by reference, not copied.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListPhoneByNameRes
            Get
                ' Rethrows a stored failure or reports cancellation before the result is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListPhoneByNameRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request body for the name search; like the description request it adds no members and relies
    ''' entirely on ListBySearchString.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneByNameReq
        Inherits ListBySearchString
    End Class
    
    ''' <summary>
    ''' Typed response for the name search; its phone items come from the inherited return array.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneByNameRes
        Inherits ListPhoneResponse
    End Class
    
    ''' <summary>
    ''' Shared base for the two phone list responses. The two XmlInclude entries register both
    ''' subclasses with the serializer, so a reference typed as ListPhoneResponse can be written or
    ''' read as either one, with an xsi:type attribute naming which.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByNameRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ListPhoneByDescriptionRes)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneResponse
        Inherits APIResponse
        
        ''' <summary>
        ''' Backing array for return; it stays Nothing until set by code or filled by the
        ''' serializer, so callers should check for Nothing before iterating.
        ''' </summary>
        Private phone() As ListPhoneResponsePhone
        
        ''' <summary>
        ''' Serialized as a wrapper element named return (the brackets only escape the keyword)
        ''' holding one unqualified phone element per entry. Example: an array of two items becomes
        ''' one return element with two phone children. With IsNullable false, Nothing entries are
        ''' skipped instead of being written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("phone", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As ListPhoneResponsePhone()
            Get
                Return Me.phone
            End Get
            Set
                Me.phone = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for listPhoneTemplateByName. Result is typed as ListPhoneTemplateRes rather
    ''' than as the item class that follows, and the same rethrow-then-cast rules apply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listPhoneTemplateByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListPhoneTemplateRes
            Get
                ' Throws first on failure or cancellation, so the cast below only runs for a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListPhoneTemplateRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Item class marked AnonymousType, so the serializer treats it as an inline element type with
    ''' no schema type name of its own. Each instance pairs a name child element with a uuid
    ''' attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListPhoneTemplateResPhoneTemplate
        
        Private nameField As String
        
        Private uuidField As String
        
        ''' <summary>
        ''' Written as an unqualified child element, so it carries no namespace prefix inside its
        ''' parent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the item element instead of as a child; a Nothing value
        ''' leaves the attribute out entirely.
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
    
    ''' <summary>
    ''' Completion args for listProcessNodesByService; Result casts the first results slot to
    ''' ListProcessNodesByServiceRes after the usual failure and cancel checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listProcessNodesByServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListProcessNodesByServiceRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListProcessNodesByServiceRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that sends a single service element whose content is whatever XService serializes
    ''' to.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListProcessNodesByServiceReq
        Inherits APIRequest
        
        Private serviceField As XService
        
        ''' <summary>
        ''' Unqualified child element; if left as Nothing the serializer omits it rather than
        ''' sending an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property service() As XService
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holding the process nodes found for the requested service, wrapped under return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListProcessNodesByServiceRes
        Inherits APIResponse
        
        Private processNode() As XProcessNode
        
        ''' <summary>
        ''' Wrapper element return with one unqualified processNode child per entry; Nothing entries
        ''' are dropped because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("processNode", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As XProcessNode()
            Get
                Return Me.processNode
            End Get
            Set
                Me.processNode = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for listRoutePartitionByName; Result is ListRoutePartitionRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listRoutePartitionByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListRoutePartitionRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListRoutePartitionRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response holding route partition items under return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListRoutePartitionRes
        Inherits APIResponse
        
        Private routePartition() As XRoutePartition
        
        ''' <summary>
        ''' Same wrapped-array pattern: return contains one routePartition child per array entry,
        ''' and Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("routePartition", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As XRoutePartition()
            Get
                Return Me.routePartition
            End Get
            Set
                Me.routePartition = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for listRoutePlanByType; Result is ListRoutePlanByTypeRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listRoutePlanByTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListRoutePlanByTypeRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListRoutePlanByTypeRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request carrying a single usage element used to select which route plans are listed.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListRoutePlanByTypeReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Same type as the usage field on each returned route plan item, so a value read from a
        ''' response can be put straight into a new request.
        ''' </summary>
        Private usageField As XPatternUsage
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property usage() As XPatternUsage
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holding route plan items. The array attributes are listed in the opposite order
    ''' from the other responses, which has no effect: the serializer reads both attributes
    ''' regardless of order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListRoutePlanByTypeRes
        Inherits APIResponse
        
        Private routePlan() As ListRoutePlanByTypeResRoutePlan
        
        ''' <summary>
        ''' return wraps one unqualified routePlan element per entry; Nothing entries are not
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("routePlan", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property [return]() As ListRoutePlanByTypeResRoutePlan()
            Get
                Return Me.routePlan
            End Get
            Set
                Me.routePlan = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline item type for one route plan: four unqualified child elements plus a uuid attribute
    ''' on the routePlan element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListRoutePlanByTypeResRoutePlan
        
        Private directoryNumberField As String
        
        Private routePartitionNameField As String
        
        Private usageField As XPatternUsage
        
        Private routeFilterNameField As String
        
        Private uuidField As String
        
        ''' <summary>
        ''' Kept as a String, so its text passes through unchanged in both directions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property directoryNumber() As String
            Get
                Return Me.directoryNumberField
            End Get
            Set
                Me.directoryNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routePartitionName() As String
            Get
                Return Me.routePartitionNameField
            End Get
            Set
                Me.routePartitionNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Child element whose content is whatever XPatternUsage serializes to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property usage() As XPatternUsage
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routeFilterName() As String
            Get
                Return Me.routeFilterNameField
            End Get
            Set
                Me.routeFilterNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the routePlan element rather than a child; Nothing omits it.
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
    
    ''' <summary>
    ''' Completion args for listServiceParameters; Result is ListServiceParametersRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listServiceParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListServiceParametersRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListServiceParametersRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request that names a node and a service type; both are sent as unqualified child elements.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListServiceParametersReq
        Inherits APIRequest
        
        Private nodeNameField As String
        
        Private serviceTypeField As XService
        
        ''' <summary>
        ''' Nothing here leaves the nodeName element out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nodeName() As String
            Get
                Return Me.nodeNameField
            End Get
            Set
                Me.nodeNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceType() As XService
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holding the parameter items under return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListServiceParametersRes
        Inherits APIResponse
        
        Private param() As ListServiceParametersResParam
        
        ''' <summary>
        ''' return wraps one unqualified param element per entry of ListServiceParametersResParam;
        ''' Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("param", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property [return]() As ListServiceParametersResParam()
            Get
                Return Me.param
            End Get
            Set
                Me.param = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for listUserByName; Result is ListUserByNameRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listUserByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListUserByNameRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListUserByNameRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Request with firstname, lastname and searchLimit child elements.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListUserByNameReq
        Inherits APIRequest
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        ''' <summary>
        ''' Integer is a value type and there is no companion Specified flag, so it is always
        ''' serialized. A request built without setting it sends searchLimit 0.
        ''' </summary>
        Private searchLimitField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written even at its default value, unlike the two String properties, which are omitted
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property searchLimit() As Integer
            Get
                Return Me.searchLimitField
            End Get
            Set
                Me.searchLimitField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response with the matching users under return plus a useridAA attribute on the response
    ''' element itself.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListUserByNameRes
        Inherits APIResponse
        
        Private user() As ListUserByNameResUser
        
        Private useridAAField As String
        
        ''' <summary>
        ''' return wraps one unqualified user element per entry; Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("user", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As ListUserByNameResUser()
            Get
                Return Me.user
            End Get
            Set
                Me.user = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the response element, not on each user item; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property useridAA() As String
            Get
                Return Me.useridAAField
            End Get
            Set
                Me.useridAAField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline item type for one user: firstname and lastname are child elements, while ldapRN and
    ''' userid are attributes on the user element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListUserByNameResUser
        
        Private firstnameField As String
        
        Private lastnameField As String
        
        Private ldapRNField As String
        
        Private useridField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property firstname() As String
            Get
                Return Me.firstnameField
            End Get
            Set
                Me.firstnameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lastname() As String
            Get
                Return Me.lastnameField
            End Get
            Set
                Me.lastnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute, so a Nothing value leaves it off the user element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ldapRN() As String
            Get
                Return Me.ldapRNField
            End Get
            Set
                Me.ldapRNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute as well; on reading, a missing userid attribute leaves this Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property userid() As String
            Get
                Return Me.useridField
            End Get
            Set
                Me.useridField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for listVoiceMailProfileByName; Result is ListVoiceMailProfileRes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listVoiceMailProfileByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListVoiceMailProfileRes
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListVoiceMailProfileRes)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response holding voice mail profile items under return.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListVoiceMailProfileRes
        Inherits APIResponse
        
        Private voiceMailProfile() As XVoiceMailProfile
        
        ''' <summary>
        ''' return wraps one unqualified voiceMailProfile element per entry; Nothing entries are
        ''' skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("voiceMailProfile", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As XVoiceMailProfile()
            Get
                Return Me.voiceMailProfile
            End Get
            Set
                Me.voiceMailProfile = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that identifies one item by exactly one of two elements, name or uuid, both carrying
    ''' a String.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NameAndGUIDRequest
        Inherits APIRequest
        
        ''' <summary>
        ''' Text of whichever element is chosen; its meaning depends entirely on ItemElementName.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Selector recording which of the two element names Item is written under or was read
        ''' from.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType33
        
        ''' <summary>
        ''' Both choices are String, so the serializer cannot tell them apart by type; it reads
        ''' ItemElementName to choose the tag when writing and sets it from the tag found when
        ''' reading. The enum's member names must match the element names for this mapping. Example:
        ''' Item abc with the selector naming uuid is written as a uuid element containing abc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("name", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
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
        ''' XmlIgnore keeps the selector itself out of the XML; it only steers Item. Set it together
        ''' with Item, or the value goes out under whatever element the enum currently names.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType33
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that identifies the target by exactly one of two String elements, phoneId or
    ''' phoneName, chosen by ItemElementName.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RemovePhoneReq
        Inherits APIRequest
        
        Private itemField As String
        
        Private itemElementNameField As ItemChoiceType6
        
        ''' <summary>
        ''' Same choice mechanism as NameAndGUIDRequest: the serializer writes the tag named by the
        ''' selector and, when reading, sets the selector from the tag it finds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("phoneId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("phoneName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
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
        ''' Not serialized itself; assigning Item without also setting this sends the value under
        ''' the wrong element if the selector still names the other choice.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType6
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base response whose result is a single string. The three XmlInclude entries let a reference
    ''' typed as StandardResponse be written or read as any of those derived responses, marked by
    ''' xsi:type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLoginResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceLogoutRes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeviceResetRes)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StandardResponse
        Inherits APIResponse
        
        Private returnField As String
        
        ''' <summary>
        ''' Unlike the list responses, return here is one unqualified string element, not a wrapped
        ''' array; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
End Namespace
