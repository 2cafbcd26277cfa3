''' <summary>
''' Creates one AXLAPIService instance, kept private at module level.
''' </summary>
Module AXL_Funcs

    Dim axl As New Cisco_AXL.AXLAPIService

End Module
