' Defines Cstats with an untyped ArrayList field, and StatEntry, which pairs an integer with a
' string key.
Imports System.Collections
Class Cstats

    ''' <summary>
    ''' Declared without New, so it stays Nothing until something assigns it.
    ''' </summary>
    Dim entries As ArrayList

End Class

Class StatEntry

    Public no As Integer
    Public key As String

End Class
