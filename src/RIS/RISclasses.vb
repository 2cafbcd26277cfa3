Option Explicit On
Option Strict On

Imports System
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel


Namespace RIS
''' <summary>
''' Client for the RisBinding binding. Url, Credentials and Timeout come from
''' SoapHttpClientProtocol, so each instance is set up through those base properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="RisBinding", [Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class DeviceQueryService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Backing store for AstHeaderValue. It starts as Nothing, so a newly created proxy has no
    ''' header object and therefore no session id until a caller assigns one.
    ''' </summary>
    Private astHeaderValueField As AstHeader

    ''' <summary>
    ''' Holds a SendOrPostCallback, which is a delegate that takes a single Object state argument.
    ''' The field starts as Nothing.
    ''' </summary>
    Private selectCmDeviceOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Has the same delegate type as the field above but is kept in its own field, so the CTI-item
    ''' callback and the device callback never overwrite each other. It starts as Nothing.
    ''' </summary>
    Private selectCtiItemOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' A Boolean field, so it reads False until something assigns it. It is a private field of this
    ''' class and is distinct from any credential property inherited from SoapHttpClientProtocol.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean

    ''' <summary>
    ''' Only code inside DeviceQueryService can raise this event. A raise with no handler attached
    ''' does nothing, and a handler added later does not see earlier raises, so attach handlers
    ''' before any outcome can be reported.
    ''' </summary>
    Public Event SelectCtiItemCompleted As SelectCtiItemCompletedEventHandler
    ''' <summary>
    ''' Declared against a delegate type, so any number of handlers can attach through AddHandler or
    ''' WithEvents. When the event is raised they run in the order in which they were attached.
    ''' </summary>
    Public Event SelectCmDeviceCompleted As SelectCmDeviceCompletedEventHandler

    ''' <summary>
    ''' The header is held per proxy instance, so each DeviceQueryService carries its own header and
    ''' session id.
    ''' </summary>
    Public Property AstHeaderValue() As AstHeader
        Get
            ' Returns the stored reference itself rather than a copy. Changing SessionId on the
            ' returned object therefore changes the header this proxy holds.
            Return Me.astHeaderValueField
        End Get
        Set(ByVal value As AstHeader)
            ' Stores the reference without copying it. If one AstHeader is assigned to two
            ' proxies, setting SessionId on it affects both, and assigning Nothing leaves this
            ' proxy with no header object.
            Me.astHeaderValueField = value
        End Set
    End Property

End Class


''' <summary>
''' Inheriting SoapHeader lets this object travel in the SOAP Header element instead of the body.
''' SoapType puts it in the same namespace as the other types here.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class AstHeader
    Inherits System.Web.Services.Protocols.SoapHeader

    ''' <summary>
    ''' Starts as Nothing, so a new AstHeader carries no session id until SessionId is set.
    ''' </summary>
    Private sessionIdField As String

    ''' <summary>
    ''' Plain read-write property with no checks. Nothing and an empty string are both stored
    ''' exactly as given, and the getter returns whichever was last set.
    ''' </summary>
    Public Property SessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set(ByVal value As String)
            Me.sessionIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Filter for a device selection. Under SOAP-encoded serialization each public read-write property
''' becomes an element named after the property, so renaming a property changes what the service
''' receives.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CmSelectionCriteria

    ''' <summary>
    ''' Defaults to 0 when MaxReturnedDevices is never set. A UInteger field always holds a value,
    ''' so a fresh criteria object serializes this member as 0 rather than leaving it out.
    ''' </summary>
    Private maxReturnedDevicesField As UInteger

    ''' <summary>
    ''' An enum field starts at the underlying value 0, whichever DeviceClass member that maps to,
    ''' until Class is set.
    ''' </summary>
    Private classField As DeviceClass

    ''' <summary>
    ''' Unsigned and starts at 0. Because 0 is also a value a caller can store, reading 0 does not
    ''' show whether Model was ever assigned.
    ''' </summary>
    Private modelField As UInteger

    ''' <summary>
    ''' Follows the same default rule as classField: it holds the zero value of CmDevRegStat until
    ''' Status is set.
    ''' </summary>
    Private statusField As CmDevRegStat

    ''' <summary>
    ''' Starts as Nothing until NodeName is assigned.
    ''' </summary>
    Private nodeNameField As String

    ''' <summary>
    ''' Holds the zero value of CmSelectBy until SelectBy is set.
    ''' </summary>
    Private selectByField As CmSelectBy

    ''' <summary>
    ''' Nothing and a zero-length array are different values here. Code that tests for "no items"
    ''' should check both, for example If items Is Nothing OrElse items.Length = 0.
    ''' </summary>
    Private selectItemsField As SelectItem()

    ''' <summary>
    ''' UInteger covers 0 to 4294967295. Values above 2147483647 overflow when converted to Integer,
    ''' so keep the unsigned type when copying this value.
    ''' </summary>
    Public Property MaxReturnedDevices() As UInteger
        Get
            Return Me.maxReturnedDevicesField
        End Get
        Set(ByVal value As UInteger)
            ' Any UInteger is accepted without a range check, so 0 and 4294967295 are both stored
            ' exactly as given.
            Me.maxReturnedDevicesField = value
        End Set
    End Property

    ''' <summary>
    ''' The square brackets escape the keyword Class so it can serve as a property name. After a
    ''' dot, callers can write criteria.Class without the brackets.
    ''' </summary>
    Public Property [Class]() As DeviceClass
        Get
            Return Me.classField
        End Get
        Set(ByVal value As DeviceClass)
            Me.classField = value
        End Set
    End Property

    Public Property Model() As UInteger
        Get
            Return Me.modelField
        End Get
        Set(ByVal value As UInteger)
            Me.modelField = value
        End Set
    End Property

    Public Property Status() As CmDevRegStat
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CmDevRegStat)
            Me.statusField = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts Nothing and an empty string alike and stores whichever is given. No trimming or
    ''' validation happens here.
    ''' </summary>
    Public Property NodeName() As String
        Get
            Return Me.nodeNameField
        End Get
        Set(ByVal value As String)
            Me.nodeNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Holds an enum with no link to SelectItems in this class. Setting one never changes the
    ''' other, so a caller must keep the two consistent.
    ''' </summary>
    Public Property SelectBy() As CmSelectBy
        Get
            Return Me.selectByField
        End Get
        Set(ByVal value As CmSelectBy)
            Me.selectByField = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing unless assigned. Each entry is a SelectItem wrapping one string, so set Item
    ''' on every entry rather than assigning strings directly.
    ''' </summary>
    Public Property SelectItems() As SelectItem()
        Get
            ' Returns the stored array itself, not a copy. Assigning into an element of the
            ' returned array therefore changes this object's criteria.
            Return Me.selectItemsField
        End Get
        Set(ByVal value As SelectItem())
            ' Stores the caller's array reference. For example, after SelectItems = arr, a later
            ' arr(0) = New SelectItem With {.Item = "x"} is visible through SelectItems(0).Item.
            Me.selectItemsField = value
        End Set
    End Property
End Class

''' <summary>
''' Filter for CTI queries. It has three separate item arrays, AppItems, DevNames and DirNumbers,
''' and each uses its own one-string wrapper type.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CtiSelectionCriteria

    ''' <summary>
    ''' Starts at 0, just like maxReturnedDevicesField in CmSelectionCriteria.
    ''' </summary>
    Private maxReturnedItemsField As UInteger

    ''' <summary>
    ''' Holds the zero value of the CtiMgrClass enum until the property of the same name is set.
    ''' </summary>
    Private ctiMgrClassField As CtiMgrClass

    ''' <summary>
    ''' Holds the zero value of CtiStatus until Status is set.
    ''' </summary>
    Private statusField As CtiStatus

    Private nodeNameField As String

    ''' <summary>
    ''' Holds the zero value of CtiSelectAppBy. This class does not tie it to any of the three item
    ''' arrays, so assigning it changes none of them.
    ''' </summary>
    Private selectAppByField As CtiSelectAppBy

    ''' <summary>
    ''' The first of three independent array fields. Each stays Nothing until assigned, and setting
    ''' one never touches the others.
    ''' </summary>
    Private appItemsField As SelectAppItem()

    ''' <summary>
    ''' Independent of appItemsField and dirNumbersField. It stays Nothing until DevNames is
    ''' assigned.
    ''' </summary>
    Private devNamesField As SelectDevName()

    ''' <summary>
    ''' Independent of the other two arrays. It stays Nothing until DirNumbers is assigned.
    ''' </summary>
    Private dirNumbersField As SelectDirNumber()

    ''' <summary>
    ''' Unsigned like MaxReturnedDevices: 0 to 4294967295, with the same overflow risk when
    ''' converted to Integer.
    ''' </summary>
    Public Property MaxReturnedItems() As UInteger
        Get
            Return Me.maxReturnedItemsField
        End Get
        Set(ByVal value As UInteger)
            Me.maxReturnedItemsField = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its enum type CtiMgrClass. The As clause still names the
    ''' type, as in the field declaration above.
    ''' </summary>
    Public Property CtiMgrClass() As CtiMgrClass
        Get
            Return Me.ctiMgrClassField
        End Get
        Set(ByVal value As CtiMgrClass)
            Me.ctiMgrClassField = value
        End Set
    End Property

    Public Property Status() As CtiStatus
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CtiStatus)
            Me.statusField = value
        End Set
    End Property

    Public Property NodeName() As String
        Get
            Return Me.nodeNameField
        End Get
        Set(ByVal value As String)
            Me.nodeNameField = value
        End Set
    End Property

    Public Property SelectAppBy() As CtiSelectAppBy
        Get
            Return Me.selectAppByField
        End Get
        Set(ByVal value As CtiSelectAppBy)
            Me.selectAppByField = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the caller's array reference, so later edits to that array's elements show
    ''' through AppItems, just as with SelectItems in CmSelectionCriteria.
    ''' </summary>
    Public Property AppItems() As SelectAppItem()
        Get
            Return Me.appItemsField
        End Get
        Set(ByVal value As SelectAppItem())
            Me.appItemsField = value
        End Set
    End Property

    ''' <summary>
    ''' Stores and returns the same array reference without copying, so elements changed through
    ''' either side are seen by both.
    ''' </summary>
    Public Property DevNames() As SelectDevName()
        Get
            Return Me.devNamesField
        End Get
        Set(ByVal value As SelectDevName())
            Me.devNamesField = value
        End Set
    End Property

    ''' <summary>
    ''' Stores and returns the same array reference. A Nothing entry inside the array is different
    ''' from an entry whose DirNumber is Nothing.
    ''' </summary>
    Public Property DirNumbers() As SelectDirNumber()
        Get
            Return Me.dirNumbersField
        End Get
        Set(ByVal value As SelectDirNumber())
            Me.dirNumbersField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for one string, so an array of it serializes as a list of elements with one child each.
''' SoapType takes the class name as the SOAP type name, so renaming the class changes the wire
''' type.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectDevName

    ''' <summary>
    ''' Starts as Nothing until DevName is set.
    ''' </summary>
    Private devNameField As String

    ''' <summary>
    ''' This is the only member, so an entry whose DevName is Nothing is still a non-Nothing element
    ''' of the array. An element that is itself Nothing is a separate case.
    ''' </summary>
    Public Property DevName() As String
        Get
            Return Me.devNameField
        End Get
        Set(ByVal value As String)
            Me.devNameField = value
        End Set
    End Property
End Class

''' <summary>
''' One-string wrapper with the same naming rule as SelectDevName.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectDirNumber

    ''' <summary>
    ''' Starts as Nothing until DirNumber is set.
    ''' </summary>
    Private dirNumberField As String

    ''' <summary>
    ''' This is the only member. The same element-versus-value distinction as in SelectDevName
    ''' applies when the wrapper sits in an array.
    ''' </summary>
    Public Property DirNumber() As String
        Get
            Return Me.dirNumberField
        End Get
        Set(ByVal value As String)
            Me.dirNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' One-string wrapper used by CmSelectionCriteria.SelectItems. The class name is its SOAP type
''' name.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectItem

    ''' <summary>
    ''' Starts as Nothing until Item is set.
    ''' </summary>
    Private itemField As String

    ''' <summary>
    ''' Holds the single string each SelectItems entry carries. It accepts Nothing and empty strings
    ''' without any check.
    ''' </summary>
    Public Property Item() As String
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As String)
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' One-string wrapper used by CtiSelectionCriteria.AppItems. The class name is its SOAP type name.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectAppItem

    ''' <summary>
    ''' Starts as Nothing until AppItem is set.
    ''' </summary>
    Private appItemField As String

    ''' <summary>
    ''' This is the only member of the wrapper that fills CtiSelectionCriteria.AppItems. No
    ''' validation happens here.
    ''' </summary>
    Public Property AppItem() As String
        Get
            Return Me.appItemField
        End Get
        Set(ByVal value As String)
            Me.appItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to a device selection. TotalDevicesFound is read as a separate value from the arrays.
''' CmNodes can be Nothing, so check it before looping.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectCmDeviceResult

    ''' <summary>
    ''' Starts at 0. It is stored separately from cmNodesField, so in this class neither value is
    ''' computed from the other.
    ''' </summary>
    Private totalDevicesFoundField As UInteger

    ''' <summary>
    ''' The parentheses after the name declare the same array type as CmNode().
    ''' </summary>
    Private cmNodesField() As CmNode

    ''' <summary>
    ''' A UInteger with no check. Copy it into Long rather than Integer so that every value from 0
    ''' to 4294967295 fits.
    ''' </summary>
    Public Property TotalDevicesFound() As UInteger
        Get
            Return Me.totalDevicesFoundField
        End Get
        Set(ByVal value As UInteger)
            Me.totalDevicesFoundField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the same array on every read, so any code holding it sees later changes to its
    ''' elements.
    ''' </summary>
    Public Property CmNodes() As CmNode()
        Get
            Return Me.cmNodesField
        End Get
        Set(ByVal value As CmNode())
            Me.cmNodesField = value
        End Set
    End Property
End Class

''' <summary>
''' One node's share of the result, with its own ReturnCode. CmDevices can be Nothing, so check it
''' before reading devices.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CmNode

    ''' <summary>
    ''' Holds the zero value of RisReturnCode until ReturnCode is filled.
    ''' </summary>
    Private returnCodeField As RisReturnCode

    ''' <summary>
    ''' Starts as Nothing until Name is set.
    ''' </summary>
    Private nameField As String

    ''' <summary>
    ''' A Boolean field, so it reads False when the response does not fill it.
    ''' </summary>
    Private noChangeField As Boolean

    ''' <summary>
    ''' Declared in the same array form as cmNodesField. It is Nothing until set, which is distinct
    ''' from an empty array.
    ''' </summary>
    Private cmDevicesField() As CmDevice

    ''' <summary>
    ''' Test this value on every node while looping over CmNodes, because one node's code says
    ''' nothing about another node's.
    ''' </summary>
    Public Property ReturnCode() As RisReturnCode
        Get
            Return Me.returnCodeField
        End Get
        Set(ByVal value As RisReturnCode)
            Me.returnCodeField = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' A False from the field default and a False that was set explicitly look the same when read
    ''' here.
    ''' </summary>
    Public Property NoChange() As Boolean
        Get
            Return Me.noChangeField
        End Get
        Set(ByVal value As Boolean)
            Me.noChangeField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored array directly. Check it for Nothing, and for zero length, before
    ''' indexing.
    ''' </summary>
    Public Property CmDevices() As CmDevice()
        Get
            Return Me.cmDevicesField
        End Get
        Set(ByVal value As CmDevice())
            Me.cmDevicesField = value
        End Set
    End Property
End Class

''' <summary>
''' One device entry. The String members and H323Trunk can be Nothing. The UInteger and Boolean
''' members read 0 or False when not filled in.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CmDevice

    Private nameField As String

    Private ipAddressField As String

    Private dirNumberField As String

    ''' <summary>
    ''' Holds the zero value of DeviceClass until Class is set.
    ''' </summary>
    Private classField As DeviceClass

    ''' <summary>
    ''' Model, product and box product are three separate UInteger fields, each starting at 0. This
    ''' class does not relate them to each other.
    ''' </summary>
    Private modelField As UInteger

    Private productField As UInteger

    Private boxProductField As UInteger

    ''' <summary>
    ''' Holds the zero value of CmDevHttpd until Httpd is set.
    ''' </summary>
    Private httpdField As CmDevHttpd

    ''' <summary>
    ''' A UInteger that starts at 0. Copy it into Long rather than Integer to keep every value.
    ''' </summary>
    Private registrationAttemptsField As UInteger

    ''' <summary>
    ''' A Boolean that starts as False, so an unset value is indistinguishable from an explicit
    ''' False.
    ''' </summary>
    Private isCtiControllableField As Boolean

    Private loginUserIdField As String

    ''' <summary>
    ''' Uses the same CmDevRegStat type as CmSelectionCriteria.Status, so a value read here can be
    ''' compared with or assigned to the filter directly.
    ''' </summary>
    Private statusField As CmDevRegStat

    ''' <summary>
    ''' A UInteger with no meaning attached in this class. It starts at 0.
    ''' </summary>
    Private statusReasonField As UInteger

    Private perfMonObjectField As UInteger

    Private dChannelField As UInteger

    Private descriptionField As String

    ''' <summary>
    ''' A nested object that can be Nothing, so guard it before reading its members.
    ''' </summary>
    Private h323TrunkField As H323Trunk

    ''' <summary>
    ''' A UInteger, so copying it into Integer overflows above 2147483647. Long holds every value.
    ''' </summary>
    Private timeStampField As UInteger

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property IpAddress() As String
        Get
            Return Me.ipAddressField
        End Get
        Set(ByVal value As String)
            Me.ipAddressField = value
        End Set
    End Property

    Public Property DirNumber() As String
        Get
            Return Me.dirNumberField
        End Get
        Set(ByVal value As String)
            Me.dirNumberField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same escaped keyword and the same DeviceClass type as CmSelectionCriteria.Class, so
    ''' a value read here can be assigned there directly.
    ''' </summary>
    Public Property [Class]() As DeviceClass
        Get
            Return Me.classField
        End Get
        Set(ByVal value As DeviceClass)
            Me.classField = value
        End Set
    End Property

    ''' <summary>
    ''' Has the same UInteger type as CmSelectionCriteria.Model, so values pass between the two
    ''' without conversion.
    ''' </summary>
    Public Property Model() As UInteger
        Get
            Return Me.modelField
        End Get
        Set(ByVal value As UInteger)
            Me.modelField = value
        End Set
    End Property

    Public Property Product() As UInteger
        Get
            Return Me.productField
        End Get
        Set(ByVal value As UInteger)
            Me.productField = value
        End Set
    End Property

    Public Property BoxProduct() As UInteger
        Get
            Return Me.boxProductField
        End Get
        Set(ByVal value As UInteger)
            Me.boxProductField = value
        End Set
    End Property

    Public Property Httpd() As CmDevHttpd
        Get
            Return Me.httpdField
        End Get
        Set(ByVal value As CmDevHttpd)
            Me.httpdField = value
        End Set
    End Property

    Public Property RegistrationAttempts() As UInteger
        Get
            Return Me.registrationAttemptsField
        End Get
        Set(ByVal value As UInteger)
            Me.registrationAttemptsField = value
        End Set
    End Property

    Public Property IsCtiControllable() As Boolean
        Get
            Return Me.isCtiControllableField
        End Get
        Set(ByVal value As Boolean)
            Me.isCtiControllableField = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing. Nothing and an empty string are kept as distinct values.
    ''' </summary>
    Public Property LoginUserId() As String
        Get
            Return Me.loginUserIdField
        End Get
        Set(ByVal value As String)
            Me.loginUserIdField = value
        End Set
    End Property

    Public Property Status() As CmDevRegStat
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CmDevRegStat)
            Me.statusField = value
        End Set
    End Property

    Public Property StatusReason() As UInteger
        Get
            Return Me.statusReasonField
        End Get
        Set(ByVal value As UInteger)
            Me.statusReasonField = value
        End Set
    End Property

    Public Property PerfMonObject() As UInteger
        Get
            Return Me.perfMonObjectField
        End Get
        Set(ByVal value As UInteger)
            Me.perfMonObjectField = value
        End Set
    End Property

    Public Property DChannel() As UInteger
        Get
            Return Me.dChannelField
        End Get
        Set(ByVal value As UInteger)
            Me.dChannelField = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its class type H323Trunk. The getter returns the stored
    ''' reference, not a copy.
    ''' </summary>
    Public Property H323Trunk() As H323Trunk
        Get
            Return Me.h323TrunkField
        End Get
        Set(ByVal value As H323Trunk)
            Me.h323TrunkField = value
        End Set
    End Property

    Public Property TimeStamp() As UInteger
        Get
            Return Me.timeStampField
        End Get
        Set(ByVal value As UInteger)
            Me.timeStampField = value
        End Set
    End Property
End Class

''' <summary>
''' All ten members are strings, and any of them can be Nothing.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class H323Trunk

    Private configNameField As String

    Private techPrefixField As String

    Private zoneField As String

    ''' <summary>
    ''' The three remote server fields are separate strings rather than an array. Each one can be
    ''' Nothing on its own, so test every one before use.
    ''' </summary>
    Private remoteCmServer1Field As String

    Private remoteCmServer2Field As String

    Private remoteCmServer3Field As String

    ''' <summary>
    ''' Kept as one string. This class does no splitting or parsing of its content.
    ''' </summary>
    Private altGkListField As String

    Private activeGkField As String

    Private callSignalAddrField As String

    Private rasAddrField As String

    Public Property ConfigName() As String
        Get
            Return Me.configNameField
        End Get
        Set(ByVal value As String)
            Me.configNameField = value
        End Set
    End Property

    Public Property TechPrefix() As String
        Get
            Return Me.techPrefixField
        End Get
        Set(ByVal value As String)
            Me.techPrefixField = value
        End Set
    End Property

    Public Property Zone() As String
        Get
            Return Me.zoneField
        End Get
        Set(ByVal value As String)
            Me.zoneField = value
        End Set
    End Property

    ''' <summary>
    ''' The first of three numbered siblings. Code that loops over them has to read each of the
    ''' three properties by name.
    ''' </summary>
    Public Property RemoteCmServer1() As String
        Get
            Return Me.remoteCmServer1Field
        End Get
        Set(ByVal value As String)
            Me.remoteCmServer1Field = value
        End Set
    End Property

    Public Property RemoteCmServer2() As String
        Get
            Return Me.remoteCmServer2Field
        End Get
        Set(ByVal value As String)
            Me.remoteCmServer2Field = value
        End Set
    End Property

    Public Property RemoteCmServer3() As String
        Get
            Return Me.remoteCmServer3Field
        End Get
        Set(ByVal value As String)
            Me.remoteCmServer3Field = value
        End Set
    End Property

    Public Property AltGkList() As String
        Get
            Return Me.altGkListField
        End Get
        Set(ByVal value As String)
            Me.altGkListField = value
        End Set
    End Property

    Public Property ActiveGk() As String
        Get
            Return Me.activeGkField
        End Get
        Set(ByVal value As String)
            Me.activeGkField = value
        End Set
    End Property

    Public Property CallSignalAddr() As String
        Get
            Return Me.callSignalAddrField
        End Get
        Set(ByVal value As String)
            Me.callSignalAddrField = value
        End Set
    End Property

    Public Property RasAddr() As String
        Get
            Return Me.rasAddrField
        End Get
        Set(ByVal value As String)
            Me.rasAddrField = value
        End Set
    End Property
End Class

''' <summary>
''' Response to a CTI selection. CtiNodes can be Nothing, so check it before looping.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class SelectCtiItemResult

    ''' <summary>
    ''' Starts at 0. It is stored separately from ctiNodesField, so neither value is derived from
    ''' the other in this class.
    ''' </summary>
    Private totalItemsFoundField As UInteger

    ''' <summary>
    ''' Nothing until set, which is distinct from an empty array.
    ''' </summary>
    Private ctiNodesField() As CtiNode

    ''' <summary>
    ''' A UInteger. Copy it into Long rather than Integer to keep every value.
    ''' </summary>
    Public Property TotalItemsFound() As UInteger
        Get
            Return Me.totalItemsFoundField
        End Get
        Set(ByVal value As UInteger)
            Me.totalItemsFoundField = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored array itself. Check it for Nothing before looping, and check each element
    ''' for Nothing as well.
    ''' </summary>
    Public Property CtiNodes() As CtiNode()
        Get
            Return Me.ctiNodesField
        End Get
        Set(ByVal value As CtiNode())
            Me.ctiNodesField = value
        End Set
    End Property
End Class

''' <summary>
''' Like CmNode: each node has its own ReturnCode, and CtiItems can be Nothing.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CtiNode

    ''' <summary>
    ''' Holds the zero value of RisReturnCode until ReturnCode is filled.
    ''' </summary>
    Private returnCodeField As RisReturnCode

    Private nameField As String

    ''' <summary>
    ''' A Boolean that starts as False, the same as noChangeField in CmNode.
    ''' </summary>
    Private noChangeField As Boolean

    ''' <summary>
    ''' Nothing until set, which is distinct from an empty array.
    ''' </summary>
    Private ctiItemsField() As CtiItem

    ''' <summary>
    ''' Read this value per node inside the loop over CtiNodes, because each node carries its own
    ''' code.
    ''' </summary>
    Public Property ReturnCode() As RisReturnCode
        Get
            Return Me.returnCodeField
        End Get
        Set(ByVal value As RisReturnCode)
            Me.returnCodeField = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property NoChange() As Boolean
        Get
            Return Me.noChangeField
        End Get
        Set(ByVal value As Boolean)
            Me.noChangeField = value
        End Set
    End Property

    Public Property CtiItems() As CtiItem()
        Get
            Return Me.ctiItemsField
        End Get
        Set(ByVal value As CtiItem())
            Me.ctiItemsField = value
        End Set
    End Property
End Class

''' <summary>
''' CtiDevice and CtiLine are nested objects and either can be Nothing. The string members can be
''' Nothing as well.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CtiItem

    Private appIdField As String

    Private providerNameField As String

    Private userIdField As String

    Private appIpAddrField As String

    ''' <summary>
    ''' Uses the same CtiStatus type as CtiDevice.DeviceStatus and CtiLine.LineStatus, so the three
    ''' statuses can be compared directly.
    ''' </summary>
    Private appStatusField As CtiStatus

    ''' <summary>
    ''' A UInteger that starts at 0.
    ''' </summary>
    Private appStatusReasonField As UInteger

    ''' <summary>
    ''' A UInteger. Long holds every value, whereas Integer overflows above 2147483647.
    ''' </summary>
    Private appTimeStampField As UInteger

    ''' <summary>
    ''' Independent of ctiLineField. One can be set while the other is Nothing, so guard each one on
    ''' its own.
    ''' </summary>
    Private ctiDeviceField As CtiDevice

    ''' <summary>
    ''' Starts as Nothing until CtiLine is set.
    ''' </summary>
    Private ctiLineField As CtiLine

    Public Property AppId() As String
        Get
            Return Me.appIdField
        End Get
        Set(ByVal value As String)
            Me.appIdField = value
        End Set
    End Property

    Public Property ProviderName() As String
        Get
            Return Me.providerNameField
        End Get
        Set(ByVal value As String)
            Me.providerNameField = value
        End Set
    End Property

    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set(ByVal value As String)
            Me.userIdField = value
        End Set
    End Property

    Public Property AppIpAddr() As String
        Get
            Return Me.appIpAddrField
        End Get
        Set(ByVal value As String)
            Me.appIpAddrField = value
        End Set
    End Property

    Public Property AppStatus() As CtiStatus
        Get
            Return Me.appStatusField
        End Get
        Set(ByVal value As CtiStatus)
            Me.appStatusField = value
        End Set
    End Property

    Public Property AppStatusReason() As UInteger
        Get
            Return Me.appStatusReasonField
        End Get
        Set(ByVal value As UInteger)
            Me.appStatusReasonField = value
        End Set
    End Property

    Public Property AppTimeStamp() As UInteger
        Get
            Return Me.appTimeStampField
        End Get
        Set(ByVal value As UInteger)
            Me.appTimeStampField = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its class type CtiDevice. The getter returns the stored
    ''' reference without copying it.
    ''' </summary>
    Public Property CtiDevice() As CtiDevice
        Get
            Return Me.ctiDeviceField
        End Get
        Set(ByVal value As CtiDevice)
            Me.ctiDeviceField = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its class type CtiLine. Check it for Nothing before
    ''' reading DirNumber or the status members.
    ''' </summary>
    Public Property CtiLine() As CtiLine
        Get
            Return Me.ctiLineField
        End Get
        Set(ByVal value As CtiLine)
            Me.ctiLineField = value
        End Set
    End Property
End Class

''' <summary>
''' String member DeviceName can be Nothing. The UInteger members read 0 when not filled in.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CtiDevice

    ''' <summary>
    ''' A Boolean that starts as False, so an unset value looks like an explicit False.
    ''' </summary>
    Private appControlsMediaField As Boolean

    Private deviceNameField As String

    ''' <summary>
    ''' Uses the same CtiStatus type as CtiItem.AppStatus.
    ''' </summary>
    Private deviceStatusField As CtiStatus

    Private deviceStatusReasonField As UInteger

    ''' <summary>
    ''' A UInteger. Copy it into Long to keep every value.
    ''' </summary>
    Private deviceTimeStampField As UInteger

    Public Property AppControlsMedia() As Boolean
        Get
            Return Me.appControlsMediaField
        End Get
        Set(ByVal value As Boolean)
            Me.appControlsMediaField = value
        End Set
    End Property

    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set(ByVal value As String)
            Me.deviceNameField = value
        End Set
    End Property

    Public Property DeviceStatus() As CtiStatus
        Get
            Return Me.deviceStatusField
        End Get
        Set(ByVal value As CtiStatus)
            Me.deviceStatusField = value
        End Set
    End Property

    Public Property DeviceStatusReason() As UInteger
        Get
            Return Me.deviceStatusReasonField
        End Get
        Set(ByVal value As UInteger)
            Me.deviceStatusReasonField = value
        End Set
    End Property

    Public Property DeviceTimeStamp() As UInteger
        Get
            Return Me.deviceTimeStampField
        End Get
        Set(ByVal value As UInteger)
            Me.deviceTimeStampField = value
        End Set
    End Property
End Class

''' <summary>
''' DirNumber can be Nothing. The UInteger members read 0 when not filled in.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
Public Class CtiLine

    ''' <summary>
    ''' Starts as Nothing until DirNumber is set.
    ''' </summary>
    Private dirNumberField As String

    ''' <summary>
    ''' Uses the same CtiStatus type as CtiDevice.DeviceStatus.
    ''' </summary>
    Private lineStatusField As CtiStatus

    Private lineStatusReasonField As UInteger

    ''' <summary>
    ''' A UInteger. Integer overflows above 2147483647, while Long holds every value.
    ''' </summary>
    Private lineTimeStampField As UInteger

    Public Property DirNumber() As String
        Get
            Return Me.dirNumberField
        End Get
        Set(ByVal value As String)
            Me.dirNumberField = value
        End Set
    End Property

    Public Property LineStatus() As CtiStatus
        Get
            Return Me.lineStatusField
        End Get
        Set(ByVal value As CtiStatus)
            Me.lineStatusField = value
        End Set
    End Property

    Public Property LineStatusReason() As UInteger
        Get
            Return Me.lineStatusReasonField
        End Get
        Set(ByVal value As UInteger)
            Me.lineStatusReasonField = value
        End Set
    End Property

    Public Property LineTimeStamp() As UInteger
        Get
            Return Me.lineTimeStampField
        End Get
        Set(ByVal value As UInteger)
            Me.lineTimeStampField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the outcome of the asynchronous device selection. The constructor is Friend, so only
''' code in this assembly creates it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SelectCmDeviceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Index 0 holds the call's return value.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Passes exception, cancelled and userState to AsyncCompletedEventArgs, which exposes them as
    ''' Error, Cancelled and UserState. Only the results array is kept in this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Visual Basic requires MyBase.New as the first statement of a constructor, so the base
        ' state is set before results is stored.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference. Result reads index 0 on every access, so a later
        ' change to that array is seen by the next read.
        Me.results = results
    End Sub

    ''' <summary>
    ''' Each read repeats the error check and the cast, and nothing is cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As SelectCmDeviceResult
        Get
            ' This throws before returning: a TargetInvocationException wrapping Error if the call
            ' failed, or an InvalidOperationException if it was cancelled. Check Error and
            ' Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' Option Strict requires the explicit CType. It throws InvalidCastException if index 0
            ' holds a different type.
            Return CType(Me.results(0),SelectCmDeviceResult)
        End Get
    End Property
End Class

''' <summary>
''' Same structure as SelectCmDeviceCompletedEventArgs, for the CTI selection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SelectCtiItemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Plays the same role as in the device event args, with index 0 holding the return value.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Takes its parameters in the same order as the device event args: results, error, cancelled
    ''' flag, then user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' On a call that neither failed nor was cancelled, each read returns the current value at
    ''' results(0).
    ''' </summary>
    Public ReadOnly Property Result() As SelectCtiItemResult
        Get
            ' As with the device result, reading Result after a failed or cancelled call throws
            ' instead of returning.
            Me.RaiseExceptionIfNecessary
            ' If results(0) is Nothing, CType returns Nothing without throwing. If results itself
            ' is Nothing or empty, the index throws NullReferenceException or
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),SelectCtiItemResult)
        End Get
    End Property
End Class

End Namespace
