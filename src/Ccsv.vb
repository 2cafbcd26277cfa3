Imports AXLtest2.Cisco_AXL

Public Class Ccsv
    Public filename
    Public Nrows As Integer

    Public Sub New(Optional ByVal LoadLines As Boolean = False, Optional ByVal GetLinesUsage As Boolean = False)
        filename = System.IO.Path.GetTempFileName
    End Sub

    Public Sub AddText(ByVal text As String, Optional ByVal SingleLine As Boolean = False)
        'append line to a csv file
        Dim fh = New System.IO.StreamWriter(filename, True)
        'put double qoutes in every "
        text = text.Replace(Chr(34), Chr(34) + Chr(34))
        'put double qoutes if more than 1 qoma
        Dim CountQouma As Integer = text.Split(",").Count

        'AVOID SINGLE COMA HERE

        If CountQouma > 1 Or text.Contains(Chr(34)) Then
            ' Split yields two or more parts only when the text holds a comma; then, or when it
            ' holds a quote, the whole line becomes one quoted field: a,"b" is written as "a,""b""".
            fh.WriteLine(Chr(34) + text + Chr(34))

        Else
            fh.WriteLine(text)
        End If

        fh.Close()

        If Not SingleLine Then Nrows += 1


    End Sub

    Public Sub AddRecord()

        Nrows += 1
    End Sub

    Public Sub Clear()
        'clear tmp file
        Dim fh = New System.IO.StreamWriter(filename, False)
        fh.Write("")
        fh.Close()

        Nrows = 0

        ' Passing True keeps this placeholder line out of Nrows, so the count stays 0 after
        ' clearing.
        Me.AddText("!!! LOADING DATA... !!!", True)

    End Sub

End Class
