''' <summary>
''' Holds one phone's MAC, name, IP, model and registration status as strings.
''' </summary>
Public Class RISphoneInfo
Public MAC As String
Public Name As String
Public IP As String
Public Model As String
Public CCMregistered As String
End Class

Partial Public Class SortClass
    Implements IComparer

End Class
