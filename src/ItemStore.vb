''' <summary>
''' Keeps items in a private untyped ArrayList visible only inside this class.
''' </summary>
Friend Class ItemStore
    Private items As ArrayList
End Class
