' Declares the fixed value sets that XmlSerializer uses to read and write string-valued
' enumerations in the AXL web-service messages. Each enum binds its members to exact XML text. A
' member with XmlEnumAttribute is written and read as that attribute's string, and a member
' without one as its own identifier. No methods live here: other types hold fields of these enums,
' and the serializer converts between member and text in both directions. Numeric values follow
' declaration order from zero and never reach the wire, so reordering members shifts those numbers
' while the XML stays the same.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' XmlTypeAttribute places this enum in the namespace URI given. Every enum here shares that
    ''' URI except the two anonymous date-rule types. Originator is declared first, so it has value
    ''' 0, which is what a field of this type holds until something is assigned or read into it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XCallingPartySelection
        
        ''' <summary>
        ''' Originator has no attribute, so its XML text is the identifier itself; renaming it would
        ''' change what is sent and what is accepted.
        ''' </summary>
        Originator
        
        ''' <summary>
        ''' Spaces and parentheses cannot appear in an identifier, so the attribute supplies the
        ''' exact wire text. For example, FirstRedirectNumber (value 1) is written as First Redirect
        ''' Number, and only that text, matched exactly, reads back into it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("First Redirect Number")>  _
        FirstRedirectNumber
        
        <System.Xml.Serialization.XmlEnumAttribute("Last Redirect Number")>  _
        LastRedirectNumber
        
        <System.Xml.Serialization.XmlEnumAttribute("First Redirect Number (External)")>  _
        FirstRedirectNumberExternal
        
        <System.Xml.Serialization.XmlEnumAttribute("Last Redirect Number (External)")>  _
        LastRedirectNumberExternal
    End Enum
    
    ''' <summary>
    ''' Counting from Redial at 0, SpeedDial is 1, AutoAnswer is 14 and None is the last member at
    ''' 25. Code that stores or compares these numbers rather than the members depends on this exact
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XFeature
        
        Redial
        
        <System.Xml.Serialization.XmlEnumAttribute("Speed Dial")>  _
        SpeedDial
        
        Hold
        
        Transfer
        
        <System.Xml.Serialization.XmlEnumAttribute("Forward All")>  _
        ForwardAll
        
        Display
        
        Line
        
        Chat
        
        Whiteboard
        
        <System.Xml.Serialization.XmlEnumAttribute("Application Sharing")>  _
        ApplicationSharing
        
        <System.Xml.Serialization.XmlEnumAttribute("File Transfer")>  _
        FileTransfer
        
        Video
        
        <System.Xml.Serialization.XmlEnumAttribute("Message Waiting")>  _
        MessageWaiting
        
        ''' <summary>
        ''' The slash in Answer/Release is legal inside the attribute string but not in an
        ''' identifier, so the member name drops it while the wire text keeps it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Answer/Release")>  _
        AnswerRelease
        
        <System.Xml.Serialization.XmlEnumAttribute("Auto Answer")>  _
        AutoAnswer
        
        Settings
        
        Privacy
        
        <System.Xml.Serialization.XmlEnumAttribute("Service URL")>  _
        ServiceURL
        
        <System.Xml.Serialization.XmlEnumAttribute("Malicious Call Identification")>  _
        MaliciousCallIdentification
        
        <System.Xml.Serialization.XmlEnumAttribute("Meet Me Conference")>  _
        MeetMeConference
        
        Conference
        
        <System.Xml.Serialization.XmlEnumAttribute("Call Park")>  _
        CallPark
        
        <System.Xml.Serialization.XmlEnumAttribute("Call Pickup")>  _
        CallPickup
        
        <System.Xml.Serialization.XmlEnumAttribute("Group Call Pickup")>  _
        GroupCallPickup
        
        ''' <summary>
        ''' Members without an attribute, such as AEC and None, use their identifier as the XML
        ''' text, so renaming one changes the accepted input as well as the output.
        ''' </summary>
        AEC
        
        None
    End Enum
    
    ''' <summary>
    ''' Unknown is value 0, so a field of this type that is never assigned and never read from XML
    ''' holds Unknown rather than NoCertificateExists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XCertificate
        
        Unknown
        
        <System.Xml.Serialization.XmlEnumAttribute("No Certificate Exists")>  _
        NoCertificateExists
        
        <System.Xml.Serialization.XmlEnumAttribute("Locally Significant Certificate")>  _
        LocallySignificantCertificate
        
        <System.Xml.Serialization.XmlEnumAttribute("Manufacture Installed Certificate Exists")>  _
        ManufactureInstalledCertificateExists
        
        ''' <summary>
        ''' The long string is built from two constant pieces joined with &amp;. The join adds no
        ''' space, so the wire text is the two halves run together exactly, and any edit must keep
        ''' the line break from inserting or losing a character.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Locally Significant Certificate and Manufacture Installed Certifi"& _ 
            "cate Exists")>  _
        LocallySignificantCertificateandManufactureInstalledCertificateExists
    End Enum
    
    ''' <summary>
    ''' NoPendingOperation comes first, which makes it value 0 and the default for a field of this
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XCertificateOperation
        
        <System.Xml.Serialization.XmlEnumAttribute("No Pending Operation")>  _
        NoPendingOperation
        
        <System.Xml.Serialization.XmlEnumAttribute("Install/Upgrade")>  _
        InstallUpgrade
        
        ''' <summary>
        ''' Delete and Troubleshoot need no attribute because their identifiers already equal the
        ''' wire text.
        ''' </summary>
        Delete
        
        Troubleshoot
    End Enum
    
    ''' <summary>
    ''' Members come in groups: plain outcomes first, then Upgrade Failed, Delete Failed and
    ''' Troubleshoot Failed reasons. The colons and slashes in texts such as those for key
    ''' generation exist only in the attribute strings, and the identifiers drop them. None is 0 and
    ''' the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XCertificateStatus
        
        None
        
        <System.Xml.Serialization.XmlEnumAttribute("Operation Pending")>  _
        OperationPending
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Success")>  _
        UpgradeSuccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Success")>  _
        DeleteSuccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Success")>  _
        TroubleshootSuccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed")>  _
        UpgradeFailed
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed")>  _
        DeleteFailed
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed")>  _
        TroubleshootFailed
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Invalid LSC")>  _
        UpgradeFailedInvalidLSC
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Invalid Authentication String")>  _
        UpgradeFailedInvalidAuthenticationString
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Invalid MIC")>  _
        UpgradeFailedInvalidMIC
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Invalid Credentials")>  _
        UpgradeFailedInvalidCredentials
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Phone Communication Failure")>  _
        UpgradeFailedPhoneCommunicationFailure
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: Key Generation Failed/Timeout")>  _
        UpgradeFailedKeyGenerationFailedTimeout
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: CA Communication Failure")>  _
        UpgradeFailedCACommunicationFailure
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: CA Rejected Connection")>  _
        UpgradeFailedCARejectedConnection
        
        <System.Xml.Serialization.XmlEnumAttribute("Upgrade Failed: User Initiated Request Late/Timedout")>  _
        UpgradeFailedUserInitiatedRequestLateTimedout
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Invalid LSC")>  _
        DeleteFailedInvalidLSC
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Invalid Authentication String")>  _
        DeleteFailedInvalidAuthenticationString
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Invalid MIC")>  _
        DeleteFailedInvalidMIC
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Invalid Credentials")>  _
        DeleteFailedInvalidCredentials
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Phone Communication Failure")>  _
        DeleteFailedPhoneCommunicationFailure
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: Key Generation Failed/Timeout")>  _
        DeleteFailedKeyGenerationFailedTimeout
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: CA Communication Failure")>  _
        DeleteFailedCACommunicationFailure
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: CA Rejected Connection")>  _
        DeleteFailedCARejectedConnection
        
        <System.Xml.Serialization.XmlEnumAttribute("Delete Failed: User Initiated Request Late/Timedout")>  _
        DeleteFailedUserInitiatedRequestLateTimedout
        
        ''' <summary>
        ''' The troubleshoot group has no CA Communication Failure or CA Rejected Connection
        ''' entries. Those texts read into this type only under the Upgrade Failed and Delete Failed
        ''' prefixes.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Invalid LSC")>  _
        TroubleshootFailedInvalidLSC
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Invalid Authentication String")>  _
        TroubleshootFailedInvalidAuthenticationString
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Invalid MIC")>  _
        TroubleshootFailedInvalidMIC
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Invalid Credentials")>  _
        TroubleshootFailedInvalidCredentials
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Phone Communication Failure")>  _
        TroubleshootFailedPhoneCommunicationFailure
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: Key Generation Failed/Timeout")>  _
        TroubleshootFailedKeyGenerationFailedTimeout
        
        <System.Xml.Serialization.XmlEnumAttribute("Troubleshoot Failed: User Initiated Request Late/Timedout")>  _
        TroubleshootFailedUserInitiatedRequestLateTimedout
    End Enum
    
    ''' <summary>
    ''' Numbering runs from Phone at 0 to Invalid at 16. Invalid is an ordinary member that travels
    ''' as the text Invalid, not a marker the serializer treats specially.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XClass
        
        Phone
        
        Gateway
        
        <System.Xml.Serialization.XmlEnumAttribute("Conference Bridge")>  _
        ConferenceBridge
        
        <System.Xml.Serialization.XmlEnumAttribute("Media Termination Point")>  _
        MediaTerminationPoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Route List")>  _
        RouteList
        
        <System.Xml.Serialization.XmlEnumAttribute("Voice Mail")>  _
        VoiceMail
        
        <System.Xml.Serialization.XmlEnumAttribute("CTI Route Point")>  _
        CTIRoutePoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Music On Hold")>  _
        MusicOnHold
        
        Simulation
        
        Pilot
        
        GateKeeper
        
        ''' <summary>
        ''' The identifier loses the hyphen and space, but the attribute keeps the wire text Add-on
        ''' modules. A lookup by member name such as Enum.Parse therefore will not accept the XML
        ''' text, and only the serializer maps it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Add-on modules")>  _
        Addonmodules
        
        <System.Xml.Serialization.XmlEnumAttribute("Hidden Phone")>  _
        HiddenPhone
        
        Trunk
        
        <System.Xml.Serialization.XmlEnumAttribute("Tone Announcement Player")>  _
        ToneAnnouncementPlayer
        
        <System.Xml.Serialization.XmlEnumAttribute("Device Profile")>  _
        DeviceProfile
        
        ''' <summary>
        ''' Invalid has no attribute and is exchanged as its identifier, like Trunk, Pilot and
        ''' GateKeeper above.
        ''' </summary>
        Invalid
    End Enum
    
    ''' <summary>
    ''' AnonymousType:=true describes this as the unnamed inline simple type of an enclosing
    ''' element, so no Namespace argument is given. Any is value 0 and therefore the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute()>  _
    Public Enum XDateRuleDateFormat
        
        Any
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword and are not part of the name, so the XML
        ''' text is Long.
        ''' </summary>
        [Long]
        
        <System.Xml.Serialization.XmlEnumAttribute("Short-US")>  _
        ShortUS
        
        <System.Xml.Serialization.XmlEnumAttribute("Short-EU")>  _
        ShortEU
    End Enum
    
    ''' <summary>
    ''' Past is 0, so a field of this type holds Past until it is assigned or read from XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute()>  _
    Public Enum XDateRuleRestrictTo
        
        Past
        
        Future
    End Enum
    
    ''' <summary>
    ''' Sun through Sat take values 0 to 6, the same numbering as System.DayOfWeek, and None follows
    ''' at 7. For example, CType(DayOfWeek.Wednesday, Integer) is 3, which is Wed here. Because None
    ''' sits last, it is not the default, unlike in XMonthOfYear.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XDayOfWeek
        
        Sun
        
        Mon
        
        Tue
        
        Wed
        
        Thu
        
        Fri
        
        Sat
        
        None
    End Enum
    
    ''' <summary>
    ''' RealDevice comes first and is the default 0. Each member travels as its spaced attribute
    ''' text, so none of the identifiers appear on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XDeviceProfile
        
        <System.Xml.Serialization.XmlEnumAttribute("Real Device")>  _
        RealDevice
        
        <System.Xml.Serialization.XmlEnumAttribute("User Profile")>  _
        UserProfile
        
        <System.Xml.Serialization.XmlEnumAttribute("Autogenerated Profile")>  _
        AutogeneratedProfile
        
        <System.Xml.Serialization.XmlEnumAttribute("Model Profile")>  _
        ModelProfile
    End Enum
    
    ''' <summary>
    ''' RAS, SIP, MGCP and SCCP have no attribute and are exchanged in capitals exactly as written.
    ''' The serializer matches text exactly, so lower-case input does not read into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XDeviceProtocol
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco-station")>  _
        Ciscostation
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access PRI")>  _
        DigitalAccessPRI
        
        ''' <summary>
        ''' The dot in the wire text cannot appear in an identifier, so the member is H225 while the
        ''' XML carries the dotted form.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("H.225")>  _
        H225
        
        <System.Xml.Serialization.XmlEnumAttribute("Analog Access")>  _
        AnalogAccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access T1")>  _
        DigitalAccessT1
        
        <System.Xml.Serialization.XmlEnumAttribute("Route Point")>  _
        RoutePoint
        
        ''' <summary>
        ''' UnicastBridge and MulticastPoint also exist in XMixer with the same texts, but the two
        ''' enums are separate types. Converting between them by number pairs different members:
        ''' UnicastBridge is 6 here but 2 there.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Unicast Bridge")>  _
        UnicastBridge
        
        <System.Xml.Serialization.XmlEnumAttribute("Multicast Point")>  _
        MulticastPoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Inter-Cluster Trunk")>  _
        InterClusterTrunk
        
        RAS
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access BRI")>  _
        DigitalAccessBRI
        
        SIP
        
        MGCP
        
        SCCP
    End Enum
    
    ''' <summary>
    ''' UseSystemDefault is first, so an unassigned field means Use System Default rather than
    ''' NonSecure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XDeviceSecurityMode
        
        <System.Xml.Serialization.XmlEnumAttribute("Use System Default")>  _
        UseSystemDefault
        
        <System.Xml.Serialization.XmlEnumAttribute("Non Secure")>  _
        NonSecure
        
        Authenticated
        
        Encrypted
    End Enum
    
    ''' <summary>
    ''' TopDown is 0, Circular 1, LongestIdleTime 2 and Broadcast 3. Circular and Broadcast need no
    ''' attribute because their identifiers already equal the wire text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XDistributeAlgorithm
        
        <System.Xml.Serialization.XmlEnumAttribute("Top Down")>  _
        TopDown
        
        Circular
        
        <System.Xml.Serialization.XmlEnumAttribute("Longest Idle Time")>  _
        LongestIdleTime
        
        Broadcast
    End Enum
    
    ''' <summary>
    ''' The codec texts contain a dot that identifiers cannot, so each dotted text maps to the
    ''' digits-only member. GSM and Wideband go out unchanged, and G723 is value 0 and the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XBandwidth
        
        <System.Xml.Serialization.XmlEnumAttribute("G.723")>  _
        G723
        
        <System.Xml.Serialization.XmlEnumAttribute("G.729")>  _
        G729
        
        <System.Xml.Serialization.XmlEnumAttribute("G.722")>  _
        G722
        
        GSM
        
        <System.Xml.Serialization.XmlEnumAttribute("G.728")>  _
        G728
        
        <System.Xml.Serialization.XmlEnumAttribute("G.711")>  _
        G711
        
        Wideband
    End Enum
    
    ''' <summary>
    ''' Each identifier is its wire sentence with spaces and punctuation stripped. The semicolon and
    ''' commas survive only in the attribute strings, and incoming text must match them character
    ''' for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XHuntAlgorithm
        
        <System.Xml.Serialization.XmlEnumAttribute("Try next member; then, try next group in Hunt List")>  _
        TrynextmemberthentrynextgroupinHuntList
        
        <System.Xml.Serialization.XmlEnumAttribute("Try next member, but do not go to next group")>  _
        Trynextmemberbutdonotgotonextgroup
        
        <System.Xml.Serialization.XmlEnumAttribute("Skip remaining members, and go directly to next group")>  _
        Skipremainingmembersandgodirectlytonextgroup
        
        <System.Xml.Serialization.XmlEnumAttribute("Stop hunting")>  _
        Stophunting
    End Enum
    
    ''' <summary>
    ''' Identifiers cannot start with a digit, hence the Item prefix. The numeric values are 0, 1
    ''' and 2, not the key lengths, so casting a member to Integer gives 0, 1 or 2. Code that needs
    ''' 512, 1024 or 2048 must map the member or use its XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XKeySize
        
        <System.Xml.Serialization.XmlEnumAttribute("512")>  _
        Item512
        
        <System.Xml.Serialization.XmlEnumAttribute("1024")>  _
        Item1024
        
        <System.Xml.Serialization.XmlEnumAttribute("2048")>  _
        Item2048
    End Enum
    
    ''' <summary>
    ''' LampOff is 0 and the default. Wink, Flash and Blink have no attribute and are sent as those
    ''' single words.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XLampBlinkRate
        
        <System.Xml.Serialization.XmlEnumAttribute("Lamp Off")>  _
        LampOff
        
        <System.Xml.Serialization.XmlEnumAttribute("Lamp On")>  _
        LampOn
        
        Wink
        
        Flash
        
        Blink
    End Enum
    
    ''' <summary>
    ''' Most members are their wire text with hyphens removed; for example, the text
    ''' NM-HDV2-1PORT-T1 becomes NMHDV21PORTT1. Only the attribute string reaches the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XMGCPSlotModule
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-1V")>  _
        NM1V
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-2V")>  _
        NM2V
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV")>  _
        NMHDV
        
        <System.Xml.Serialization.XmlEnumAttribute("VIC-SLOT")>  _
        VICSLOT
        
        ''' <summary>
        ''' NONE, ANALOG and DIGITAL are spelled in capitals with no attribute, so their XML text is
        ''' upper case. Because matching is exact, None in mixed case would not read into this
        ''' member.
        ''' </summary>
        NONE
        
        <System.Xml.Serialization.XmlEnumAttribute("VWIC-SLOT")>  _
        VWICSLOT
        
        <System.Xml.Serialization.XmlEnumAttribute("FLEX-SLOT")>  _
        FLEXSLOT
        
        ANALOG
        
        DIGITAL
        
        ''' <summary>
        ''' An underscore is legal in an identifier, so VGC_PORT needs no attribute and is sent with
        ''' the underscore intact.
        ''' </summary>
        VGC_PORT
        
        <System.Xml.Serialization.XmlEnumAttribute("WS-X6600")>  _
        WSX6600
        
        ''' <summary>
        ''' The parentheses and spaces of the subunit note live only in the attribute. The
        ''' identifier just concatenates the remaining characters, and the last member of this enum
        ''' follows the same pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("AIM-VOICE-30 (2 subunits)")>  _
        AIMVOICE302subunits
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDA")>  _
        NMHDA
        
        <System.Xml.Serialization.XmlEnumAttribute("PA-VXA")>  _
        PAVXA
        
        <System.Xml.Serialization.XmlEnumAttribute("PA-VXB")>  _
        PAVXB
        
        <System.Xml.Serialization.XmlEnumAttribute("PA-VXC")>  _
        PAVXC
        
        <System.Xml.Serialization.XmlEnumAttribute("PA-MCX")>  _
        PAMCX
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HD-1V")>  _
        NMHD1V
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HD-2V")>  _
        NMHD2V
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HD-2VE")>  _
        NMHD2VE
        
        <System.Xml.Serialization.XmlEnumAttribute("GENERIC-SLOT")>  _
        GENERICSLOT
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-4VWIC-MBRD")>  _
        NM4VWICMBRD
        
        <System.Xml.Serialization.XmlEnumAttribute("EVM-HD")>  _
        EVMHD
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV2-0PORT")>  _
        NMHDV20PORT
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV2-1PORT-T1")>  _
        NMHDV21PORTT1
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV2-1PORT-E1")>  _
        NMHDV21PORTE1
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV2-2PORT-T1")>  _
        NMHDV22PORTT1
        
        <System.Xml.Serialization.XmlEnumAttribute("NM-HDV2-2PORT-E1")>  _
        NMHDV22PORTE1
        
        <System.Xml.Serialization.XmlEnumAttribute("AIM-VOICE-30-SLOT-0 (3 subunits- slot 0 only)")>  _
        AIMVOICE30SLOT03subunitsslot0only
    End Enum
    
    ''' <summary>
    ''' UseSystemPolicy is first and the default 0. None, the only member without an attribute, sits
    ''' last at 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XMWLPolicy
        
        <System.Xml.Serialization.XmlEnumAttribute("Use System Policy")>  _
        UseSystemPolicy
        
        <System.Xml.Serialization.XmlEnumAttribute("Light and Prompt")>  _
        LightandPrompt
        
        <System.Xml.Serialization.XmlEnumAttribute("Prompt Only")>  _
        PromptOnly
        
        <System.Xml.Serialization.XmlEnumAttribute("Light Only")>  _
        LightOnly
        
        None
    End Enum
    
    ''' <summary>
    ''' NotSelected is 0, so a field that is never assigned reads as Not Selected when written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XMixer
        
        <System.Xml.Serialization.XmlEnumAttribute("Not Selected")>  _
        NotSelected
        
        <System.Xml.Serialization.XmlEnumAttribute("Multicast Point")>  _
        MulticastPoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Unicast Bridge")>  _
        UnicastBridge
    End Enum
    
    ''' <summary>
    ''' Where two wire texts would collapse to the same identifier, a 1 is appended to one of them.
    ''' Cisco12SP1 holds the text without the plus sign and DigitalAccess1 the text with it, because
    ''' + cannot appear in an identifier. Choose a member by its attribute, not its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XModel
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 30 SP+")>  _
        Cisco30SP
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 12 SP+")>  _
        Cisco12SP
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 12 SP")>  _
        Cisco12SP1
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 12 S")>  _
        Cisco12S
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 30 VIP")>  _
        Cisco30VIP
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7910")>  _
        Cisco7910
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7911")>  _
        Cisco7911
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7961")>  _
        Cisco7961
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7941")>  _
        Cisco7941
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7960")>  _
        Cisco7960
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7940")>  _
        Cisco7940
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7941G-GE")>  _
        Cisco7941GGE
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7961G-GE")>  _
        Cisco7961GGE
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7935")>  _
        Cisco7935
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco VGC Phone")>  _
        CiscoVGCPhone
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco VGC Virtual Phone")>  _
        CiscoVGCVirtualPhone
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco ATA 186")>  _
        CiscoATA186
        
        <System.Xml.Serialization.XmlEnumAttribute("Selsius Soft Phone")>  _
        SelsiusSoftPhone
        
        <System.Xml.Serialization.XmlEnumAttribute("Analog Access")>  _
        AnalogAccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access")>  _
        DigitalAccess
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access+")>  _
        DigitalAccess1
        
        <System.Xml.Serialization.XmlEnumAttribute("Digital Access WS-X6608")>  _
        DigitalAccessWSX6608
        
        <System.Xml.Serialization.XmlEnumAttribute("Analog Access WS-X6624")>  _
        AnalogAccessWSX6624
        
        <System.Xml.Serialization.XmlEnumAttribute("VGC Gateway")>  _
        VGCGateway
        
        <System.Xml.Serialization.XmlEnumAttribute("Conference Bridge")>  _
        ConferenceBridge
        
        <System.Xml.Serialization.XmlEnumAttribute("Conference Bridge Hardware")>  _
        ConferenceBridgeHardware
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IOS Conference Bridge (HDV2)")>  _
        CiscoIOSConferenceBridgeHDV2
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Conference Bridge (WS-SVC-CMM)")>  _
        CiscoConferenceBridgeWSSVCCMM
        
        <System.Xml.Serialization.XmlEnumAttribute("H.323 Phone")>  _
        H323Phone
        
        <System.Xml.Serialization.XmlEnumAttribute("H.323 Gateway")>  _
        H323Gateway
        
        <System.Xml.Serialization.XmlEnumAttribute("Music On Hold")>  _
        MusicOnHold
        
        <System.Xml.Serialization.XmlEnumAttribute("Device Pilot")>  _
        DevicePilot
        
        <System.Xml.Serialization.XmlEnumAttribute("CTI Port")>  _
        CTIPort
        
        <System.Xml.Serialization.XmlEnumAttribute("CTI Route Point")>  _
        CTIRoutePoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Voice Mail Port")>  _
        VoiceMailPort
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IOS Software Media Termination Point (HDV2)")>  _
        CiscoIOSSoftwareMediaTerminationPointHDV2
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Video Conference Bridge (IPVC-35xx)")>  _
        CiscoVideoConferenceBridgeIPVC35xx
        
        <System.Xml.Serialization.XmlEnumAttribute("Route List")>  _
        RouteList
        
        <System.Xml.Serialization.XmlEnumAttribute("Load Simulator")>  _
        LoadSimulator
        
        <System.Xml.Serialization.XmlEnumAttribute("Media Termination Point")>  _
        MediaTerminationPoint
        
        <System.Xml.Serialization.XmlEnumAttribute("Media Termination Point Hardware")>  _
        MediaTerminationPointHardware
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IOS Media Termination Point (HDV2)")>  _
        CiscoIOSMediaTerminationPointHDV2
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco Media Termination Point (WS-SVC-CMM)")>  _
        CiscoMediaTerminationPointWSSVCCMM
        
        <System.Xml.Serialization.XmlEnumAttribute("MGCP Station")>  _
        MGCPStation
        
        <System.Xml.Serialization.XmlEnumAttribute("MGCP Trunk")>  _
        MGCPTrunk
        
        GateKeeper
        
        ''' <summary>
        ''' The Item prefix is needed because the wire text begins with a digit, which no identifier
        ''' may do.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("7914 14-Button Line Expansion Module")>  _
        Item791414ButtonLineExpansionModule
        
        Trunk
        
        <System.Xml.Serialization.XmlEnumAttribute("Tone Announcement Player")>  _
        ToneAnnouncementPlayer
        
        <System.Xml.Serialization.XmlEnumAttribute("SIP Trunk")>  _
        SIPTrunk
        
        <System.Xml.Serialization.XmlEnumAttribute("SIP Gateway")>  _
        SIPGateway
        
        <System.Xml.Serialization.XmlEnumAttribute("Unknown MGCP Gateway")>  _
        UnknownMGCPGateway
        
        ''' <summary>
        ''' Unknown and UnknownMGCPGateway are distinct members with distinct texts. Neither is the
        ''' default; the default is the first member, at value 0.
        ''' </summary>
        Unknown
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7905")>  _
        Cisco7905
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7920")>  _
        Cisco7920
        
        <System.Xml.Serialization.XmlEnumAttribute("Ubiquity I")>  _
        UbiquityI
        
        ''' <summary>
        ''' IP250D and later SamplePhone carry no attribute and are exchanged as their identifiers.
        ''' </summary>
        IP250D
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7970")>  _
        Cisco7970
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7912")>  _
        Cisco7912
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7902")>  _
        Cisco7902
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco SoftPhone SE-S")>  _
        CiscoSoftPhoneSES
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco IP Communicator")>  _
        CiscoIPCommunicator
        
        SamplePhone
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7965")>  _
        Cisco7965
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco 7936")>  _
        Cisco7936
        
        <System.Xml.Serialization.XmlEnumAttribute("Analog Phone")>  _
        AnalogPhone
        
        <System.Xml.Serialization.XmlEnumAttribute("ISDN BRI Phone")>  _
        ISDNBRIPhone
        
        <System.Xml.Serialization.XmlEnumAttribute("SCCP gateway virtual phone")>  _
        SCCPgatewayvirtualphone
        
        <System.Xml.Serialization.XmlEnumAttribute("IP-STE")>  _
        IPSTE
    End Enum
    
    ''' <summary>
    ''' None leads at 0, so Jan through Dec take 1 to 12 and equal calendar month numbers; for
    ''' example, a DateTime.Month of 4 converts to Apr. An unassigned field holds None.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XMonthOfYear
        
        None
        
        Jan
        
        Feb
        
        Mar
        
        Apr
        
        May
        
        Jun
        
        Jul
        
        Aug
        
        Sep
        
        Oct
        
        Nov
        
        Dec
    End Enum
    
    ''' <summary>
    ''' OnNet and OffNet go out as written. UseSystemDefault is last at 2, so unlike
    ''' XDeviceSecurityMode, the default here is OnNet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XNetworkLocation
        
        OnNet
        
        OffNet
        
        <System.Xml.Serialization.XmlEnumAttribute("Use System Default")>  _
        UseSystemDefault
    End Enum
    
    ''' <summary>
    ''' CiscoCallManager is 0 and the default. [Private] escapes the keyword, and its XML text is
    ''' Private.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XNumberingPlan
        
        <System.Xml.Serialization.XmlEnumAttribute("Cisco CallManager")>  _
        CiscoCallManager
        
        ISDN
        
        <System.Xml.Serialization.XmlEnumAttribute("National Standard")>  _
        NationalStandard
        
        [Private]
        
        Unknown
    End Enum
    
    ''' <summary>
    ''' NOTSELECTED is 0 and the default. DOES-NOT-EXIST loses its hyphens in the identifier, while
    ''' EXISTS is sent as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute()>  _
    Public Enum XOperator
        
        <System.Xml.Serialization.XmlEnumAttribute("NOT-SELECTED")>  _
        NOTSELECTED
        
        EXISTS
        
        <System.Xml.Serialization.XmlEnumAttribute("DOES-NOT-EXIST")>  _
        DOESNOTEXIST
        
        ''' <summary>
        ''' The equality text has no letters to build an identifier from, so it maps to the member
        ''' named Item. Code must use Item wherever == is meant in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("==")>  _
        Item
    End Enum
End Namespace
