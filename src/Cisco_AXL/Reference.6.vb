' Declares the fixed value sets that System.Xml.Serialization uses when objects in this namespace
' are written to or read from SOAP/XML messages. Every enum is marked serializable and bound to
' the same XML namespace, so their values are qualified under that namespace. A member with an
' XmlEnumAttribute is written as the given string, so XTimeOfDay.Item130 becomes "1:30" and
' XTrunk.GroundStart becomes "Ground Start". Any other member is written as its own identifier, so
' XTransport.TCP becomes "TCP" and the bracket-escaped XParam.[boolean] becomes "boolean". On
' read, XmlSerializer matches incoming text exactly against these strings, and text that matches
' no member makes deserialization fail. No member is given an explicit number, so each integer
' value is its position counted from zero. Reordering members changes those numbers but not the
' XML text.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Only None keeps its identifier as its XML text; the other two members are written as the
    ''' spaced strings in their attributes. A message holding "Real-time Mode" therefore reads back
    ''' as RealtimeMode, whose integer value is 1, and the bare identifier text "RealtimeMode" is
    ''' not accepted. Renaming an attributed member leaves the wire format unchanged. Renaming None,
    ''' or removing any attribute, changes what is sent and what is accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPacketCaptureMode
        
        '''<remarks/>
        None
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Real-time Mode")>  _
        RealtimeMode
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Batch Processing Mode")>  _
        BatchProcessingMode
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XParam
        
        '''<remarks/>
        [boolean]
        
        '''<remarks/>
        [double]
        
        '''<remarks/>
        [long]
        
        '''<remarks/>
        [string]
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("date/time")>  _
        [datetime]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPatternPrecedence
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Flash Override")>  _
        FlashOverride
        
        '''<remarks/>
        Flash
        
        '''<remarks/>
        Immediate
        
        '''<remarks/>
        Priority
        
        '''<remarks/>
        Routine
        
        '''<remarks/>
        [Default]
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Executive Override")>  _
        ExecutiveOverride
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPatternUsage
        
        '''<remarks/>
        CallPark
        
        '''<remarks/>
        Conference
        
        '''<remarks/>
        Device
        
        '''<remarks/>
        Translation
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Call Pick Up Group")>  _
        CallPickUpGroup
        
        '''<remarks/>
        Route
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Message Waiting")>  _
        MessageWaiting
        
        '''<remarks/>
        Hunt
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPhoneTemplateUsage
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Traditional Phone Template")>  _
        TraditionalPhoneTemplate
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Side Car 14-Buttons")>  _
        SideCar14Buttons
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPreemption
        
        '''<remarks/>
        Disabled
        
        '''<remarks/>
        Forceful
        
        '''<remarks/>
        [Default]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPresentationBit
        
        '''<remarks/>
        [Default]
        
        '''<remarks/>
        Allowed
        
        '''<remarks/>
        Restricted
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPriOfNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CallManager")>  _
        CiscoCallManager
        
        '''<remarks/>
        Unknown
        
        '''<remarks/>
        National
        
        '''<remarks/>
        International
        
        '''<remarks/>
        Subscriber
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XProtocolSide
        
        '''<remarks/>
        Network
        
        '''<remarks/>
        User
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XReleaseCauseValue
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("No Error")>  _
        NoError
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Unallocated Number")>  _
        UnallocatedNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Call Rejected")>  _
        CallRejected
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Number Changed")>  _
        NumberChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Invalid Number Format")>  _
        InvalidNumberFormat
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Precedence Level Exceeded")>  _
        PrecedenceLevelExceeded
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XRingSetting
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Use System Default")>  _
        UseSystemDefault
        
        '''<remarks/>
        Disable
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Flash Only")>  _
        FlashOnly
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Ring Once")>  _
        RingOnce
        
        '''<remarks/>
        Ring
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Beep Only")>  _
        BeepOnly
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XSIPCodec
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("711ulaw")>  _
        Item711ulaw
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("711alaw")>  _
        Item711alaw
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XSRSTOption
        
        '''<remarks/>
        Disable
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Use Default Gateway")>  _
        UseDefaultGateway
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Legacy Configuration")>  _
        LegacyConfiguration
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("User Specific")>  _
        UserSpecific
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XService
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CallManager")>  _
        CiscoCallManager
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Tftp")>  _
        CiscoTftp
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Messaging Interface")>  _
        CiscoMessagingInterface
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IP Voice Media Streaming App")>  _
        CiscoIPVoiceMediaStreamingApp
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CTI Manager")>  _
        CiscoCTIManager
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Telephony Call Dispatcher")>  _
        CiscoTelephonyCallDispatcher
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco MOH Audio Translator")>  _
        CiscoMOHAudioTranslator
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco RIS Data Collector")>  _
        CiscoRISDataCollector
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Extension Mobility")>  _
        CiscoExtensionMobility
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Database Layer Monitor")>  _
        CiscoDatabaseLayerMonitor
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CDR Insert")>  _
        CiscoCDRInsert
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Enterprise Wide")>  _
        EnterpriseWide
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IP Manager Assistant")>  _
        CiscoIPManagerAssistant
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Extended Functions")>  _
        CiscoExtendedFunctions
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Serviceability Reporter")>  _
        CiscoServiceabilityReporter
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CTL Provider")>  _
        CiscoCTLProvider
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco WebDialer")>  _
        CiscoWebDialer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Dialed Number Analyzer")>  _
        CiscoDialedNumberAnalyzer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Certificate Authority Proxy Function")>  _
        CiscoCertificateAuthorityProxyFunction
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XStartDialProtocol
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Not Set")>  _
        NotSet
        
        '''<remarks/>
        Immediate
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Wink Start Feature Group B")>  _
        WinkStartFeatureGroupB
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Delay Dial")>  _
        DelayDial
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Wink Start Feature Group D")>  _
        WinkStartFeatureGroupD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XStatus
        
        '''<remarks/>
        Off
        
        '''<remarks/>
        [On]
        
        '''<remarks/>
        [Default]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTerminal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("-- Not Selected --")>  _
        NotSelected
        
        '''<remarks/>
        Terminal
        
        '''<remarks/>
        Gateway
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTimeOfDay
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("No Office Hours")>  _
        NoOfficeHours
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0:00")>  _
        Item000
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0:15")>  _
        Item015
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0:30")>  _
        Item030
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("0:45")>  _
        Item045
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1:00")>  _
        Item100
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1:15")>  _
        Item115
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1:30")>  _
        Item130
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1:45")>  _
        Item145
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2:00")>  _
        Item200
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2:15")>  _
        Item215
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2:30")>  _
        Item230
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("2:45")>  _
        Item245
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3:00")>  _
        Item300
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3:15")>  _
        Item315
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3:30")>  _
        Item330
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("3:45")>  _
        Item345
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4:00")>  _
        Item400
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4:15")>  _
        Item415
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4:30")>  _
        Item430
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("4:45")>  _
        Item445
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5:00")>  _
        Item500
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5:15")>  _
        Item515
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5:30")>  _
        Item530
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("5:45")>  _
        Item545
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6:00")>  _
        Item600
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6:15")>  _
        Item615
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6:30")>  _
        Item630
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("6:45")>  _
        Item645
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7:00")>  _
        Item700
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7:15")>  _
        Item715
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7:30")>  _
        Item730
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("7:45")>  _
        Item745
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("8:00")>  _
        Item800
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("8:15")>  _
        Item815
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("8:30")>  _
        Item830
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("8:45")>  _
        Item845
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("9:00")>  _
        Item900
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("9:15")>  _
        Item915
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("9:30")>  _
        Item930
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("9:45")>  _
        Item945
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10:00")>  _
        Item1000
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10:15")>  _
        Item1015
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10:30")>  _
        Item1030
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("10:45")>  _
        Item1045
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11:00")>  _
        Item1100
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11:15")>  _
        Item1115
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11:30")>  _
        Item1130
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("11:45")>  _
        Item1145
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12:00")>  _
        Item1200
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12:15")>  _
        Item1215
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12:30")>  _
        Item1230
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("12:45")>  _
        Item1245
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13:00")>  _
        Item1300
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13:15")>  _
        Item1315
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13:30")>  _
        Item1330
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("13:45")>  _
        Item1345
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14:00")>  _
        Item1400
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14:15")>  _
        Item1415
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14:30")>  _
        Item1430
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("14:45")>  _
        Item1445
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15:00")>  _
        Item1500
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15:15")>  _
        Item1515
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15:30")>  _
        Item1530
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("15:45")>  _
        Item1545
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16:00")>  _
        Item1600
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16:15")>  _
        Item1615
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16:30")>  _
        Item1630
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("16:45")>  _
        Item1645
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("17:00")>  _
        Item1700
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("17:15")>  _
        Item1715
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("17:30")>  _
        Item1730
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("17:45")>  _
        Item1745
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18:00")>  _
        Item1800
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18:15")>  _
        Item1815
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18:30")>  _
        Item1830
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("18:45")>  _
        Item1845
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("19:00")>  _
        Item1900
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("19:15")>  _
        Item1915
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("19:30")>  _
        Item1930
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("19:45")>  _
        Item1945
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("20:00")>  _
        Item2000
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("20:15")>  _
        Item2015
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("20:30")>  _
        Item2030
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("20:45")>  _
        Item2045
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21:00")>  _
        Item2100
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21:15")>  _
        Item2115
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21:30")>  _
        Item2130
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("21:45")>  _
        Item2145
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22:00")>  _
        Item2200
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22:15")>  _
        Item2215
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22:30")>  _
        Item2230
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("22:45")>  _
        Item2245
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("23:00")>  _
        Item2300
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("23:15")>  _
        Item2315
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("23:30")>  _
        Item2330
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("23:45")>  _
        Item2345
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("24:00")>  _
        Item2400
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTimeZone
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Dateline Standard Time")>  _
        DatelineStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Samoa Standard Time")>  _
        SamoaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Hawaiian Standard Time")>  _
        HawaiianStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Alaskan Standard/Daylight Time")>  _
        AlaskanStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Pacific Standard/Daylight Time")>  _
        PacificStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("US Mountain Standard Time")>  _
        USMountainStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Mountain Standard/Daylight Time")>  _
        MountainStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Central Standard/Daylight Time")>  _
        CentralStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Mexico Standard/Daylight Time")>  _
        MexicoStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Canada Central Standard Time")>  _
        CanadaCentralStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("SA Pacific Standard Time")>  _
        SAPacificStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Eastern Standard/Daylight Time")>  _
        EasternStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("US Eastern Standard Time")>  _
        USEasternStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Atlantic Standard/Daylight Time")>  _
        AtlanticStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("SA Western Standard Time")>  _
        SAWesternStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Newfoundland Standard/Daylight Time")>  _
        NewfoundlandStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("E. South America Standard/Daylight Time")>  _
        ESouthAmericaStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("SA Eastern Standard Time")>  _
        SAEasternStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Mid-Atlantic Standard/Daylight Time")>  _
        MidAtlanticStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Azores Standard/Daylight Time")>  _
        AzoresStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("GMT Standard/Daylight Time")>  _
        GMTStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Greenwich Standard Time")>  _
        GreenwichStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("W. Europe Standard/Daylight Time")>  _
        WEuropeStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("GTB Standard/Daylight Time")>  _
        GTBStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Egypt Standard/Daylight Time")>  _
        EgyptStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("E. Europe Standard/Daylight Time")>  _
        EEuropeStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Romance Standard/Daylight Time")>  _
        RomanceStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Central Europe Standard/Daylight Time")>  _
        CentralEuropeStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("South Africa Standard Time")>  _
        SouthAfricaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Jerusalem Standard/Daylight Time")>  _
        JerusalemStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Saudi Arabia Standard Time")>  _
        SaudiArabiaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Russian Standard/Daylight Time")>  _
        RussianStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Iran Standard/Daylight Time")>  _
        IranStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Caucasus Standard/Daylight Time")>  _
        CaucasusStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Afghanistan Standard Time")>  _
        AfghanistanStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("West Asia Standard Time")>  _
        WestAsiaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("India Standard Time")>  _
        IndiaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Central Asia Standard Time")>  _
        CentralAsiaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("SE Asia Standard Time")>  _
        SEAsiaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("China Standard/Daylight Time")>  _
        ChinaStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Taipei Standard Time")>  _
        TaipeiStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Tokyo Standard Time")>  _
        TokyoStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Cen. Australia Standard/Daylight Time")>  _
        CenAustraliaStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("AUS Central Standard Time")>  _
        AUSCentralStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("E. Australia Standard Time")>  _
        EAustraliaStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("AUS Eastern Standard/Daylight Time")>  _
        AUSEasternStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("West Pacific Standard Time")>  _
        WestPacificStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Tasmania Standard/Daylight Time")>  _
        TasmaniaStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Central Pacific Standard Time")>  _
        CentralPacificStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Fiji Standard Time")>  _
        FijiStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("New Zealand Standard/Daylight Time")>  _
        NewZealandStandardDaylightTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Arabian Standard Time")>  _
        ArabianStandardTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Ekaterinburg Standard Time")>  _
        EkaterinburgStandardTime
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTransport
        
        '''<remarks/>
        TCP
        
        '''<remarks/>
        UDP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTrunk
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Ground Start")>  _
        GroundStart
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("Loop Start")>  _
        LoopStart
        
        '''<remarks/>
        DID
        
        '''<remarks/>
        POTS
        
        '''<remarks/>
        EANDM
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTrunkDirection
        
        '''<remarks/>
        Inbound
        
        '''<remarks/>
        Outbound
        
        '''<remarks/>
        Bothways
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTrunkPad
        
        '''<remarks/>
        Minus32db
        
        '''<remarks/>
        Minus31db
        
        '''<remarks/>
        Minus30db
        
        '''<remarks/>
        Minus29db
        
        '''<remarks/>
        Minus28db
        
        '''<remarks/>
        Minus27db
        
        '''<remarks/>
        Minus26db
        
        '''<remarks/>
        Minus25db
        
        '''<remarks/>
        Minus24db
        
        '''<remarks/>
        Minus23db
        
        '''<remarks/>
        Minus22db
        
        '''<remarks/>
        Minus21db
        
        '''<remarks/>
        Minus20db
        
        '''<remarks/>
        Minus19db
        
        '''<remarks/>
        Minus18db
        
        '''<remarks/>
        Minus17db
        
        '''<remarks/>
        Minus16db
        
        '''<remarks/>
        Minus15db
        
        '''<remarks/>
        Minus14db
        
        '''<remarks/>
        Minus13db
        
        '''<remarks/>
        Minus12db
        
        '''<remarks/>
        Minus11db
        
        '''<remarks/>
        Minus10db
        
        '''<remarks/>
        Minus9db
        
        '''<remarks/>
        Minus8db
        
        '''<remarks/>
        Minus7db
        
        '''<remarks/>
        Minus6db
        
        '''<remarks/>
        Minus5db
        
        '''<remarks/>
        Minus4db
        
        '''<remarks/>
        Minus3db
        
        '''<remarks/>
        Minus2db
        
        '''<remarks/>
        Minus1db
        
        '''<remarks/>
        NoDbPadding
        
        '''<remarks/>
        Plus1db
        
        '''<remarks/>
        Plus2db
        
        '''<remarks/>
        Plus3db
        
        '''<remarks/>
        Plus4db
        
        '''<remarks/>
        Plus5db
        
        '''<remarks/>
        Plus6db
        
        '''<remarks/>
        Plus7db
        
        '''<remarks/>
        Plus8db
        
        '''<remarks/>
        Plus9db
        
        '''<remarks/>
        Plus10db
        
        '''<remarks/>
        Plus11db
        
        '''<remarks/>
        Plus12db
        
        '''<remarks/>
        Plus13db
        
        '''<remarks/>
        Plus14db
        
        '''<remarks/>
        Plus15db
        
        '''<remarks/>
        Plus16db
        
        '''<remarks/>
        Plus17db
        
        '''<remarks/>
        Plus18db
        
        '''<remarks/>
        Plus19db
        
        '''<remarks/>
        Plus20db
        
        '''<remarks/>
        Plus21db
        
        '''<remarks/>
        Plus22db
        
        '''<remarks/>
        Plus23db
        
        '''<remarks/>
        Plus24db
        
        '''<remarks/>
        Plus25db
        
        '''<remarks/>
        Plus26db
        
        '''<remarks/>
        Plus27db
        
        '''<remarks/>
        Plus28db
        
        '''<remarks/>
        Plus29db
        
        '''<remarks/>
        Plus30db
        
        '''<remarks/>
        Plus31db
        
        '''<remarks/>
        Plus32db
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XTunneledProtocol
        
        '''<remarks/>
        None
        
        '''<remarks/>
        QSIG
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XUserLocale
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("English United States")>  _
        EnglishUnitedStates
    End Enum
    
End Namespace
