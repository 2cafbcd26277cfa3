''' <summary>
''' Holds one private AXL service client that every member of this module shares.
''' </summary>
Module AXLModule
    Private axlService As New Cisco_AXL.AXLAPIService()
End Module
