''' <summary>
''' Sets the trial limit to days (0) or to runtime minutes (1).
''' </summary>
Public Enum TrialType
    Trial_Days = 0
    Runtime_Minutes = 1
End Enum
