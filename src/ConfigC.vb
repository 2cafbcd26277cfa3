Imports System.IO

''' <summary>
''' Reads and writes an INI file of [section] headers and key=value lines. Section and key names
''' match whatever their case; a write keeps every other line as it was.
''' </summary>
Public Class ConfigC
    Public path As String

    Public Sub New(ByVal INIPath As String)
        path = INIPath
    End Sub

    ''' <summary>
    ''' Gives "" where the file, the section or the key is missing.
    ''' </summary>
    Public Function IniReadValue(ByVal Section As String, ByVal Key As String) As String
        If Not File.Exists(path) Then Return ""
        Dim current As String = Nothing
        For Each line As String In File.ReadAllLines(path)
            If IsSection(line) Then
                current = SectionOf(line)
            ElseIf SameName(current, Section) AndAlso SameName(KeyOf(line), Key) Then
                Return line.Substring(line.IndexOf("=") + 1).Trim()
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Replaces the key's value in place, else adds the key after its section's last line, else
    ''' adds the section at the end. A missing file is created.
    ''' </summary>
    Public Sub IniWriteValue(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim lines As New List(Of String)
        If File.Exists(path) Then lines.AddRange(File.ReadAllLines(path))
        Dim current As String = Nothing
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            If IsSection(lines(i)) Then
                current = SectionOf(lines(i))
                If SameName(current, Section) Then insertAt = i + 1
            ElseIf SameName(current, Section) Then
                If SameName(KeyOf(lines(i)), Key) Then
                    lines(i) = lines(i).Substring(0, lines(i).IndexOf("=") + 1) & Value
                    File.WriteAllLines(path, lines)
                    Return
                End If
                If lines(i).Trim() <> "" Then insertAt = i + 1
            End If
        Next
        If insertAt < 0 Then
            lines.Add("[" & Section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, Key & "=" & Value)
        File.WriteAllLines(path, lines)
    End Sub

    Private Shared Function IsSection(ByVal line As String) As Boolean
        Return line.Trim().StartsWith("[") AndAlso line.Trim().EndsWith("]")
    End Function

    Private Shared Function SectionOf(ByVal line As String) As String
        Return line.Trim().TrimStart("["c).TrimEnd("]"c).Trim()
    End Function

    ''' <summary>
    ''' The name before the first "=", or Nothing where the line holds none.
    ''' </summary>
    Private Shared Function KeyOf(ByVal line As String) As String
        If line.IndexOf("=") < 0 Then Return Nothing
        Return line.Substring(0, line.IndexOf("=")).Trim()
    End Function

    Private Shared Function SameName(ByVal a As String, ByVal b As String) As Boolean
        Return a IsNot Nothing AndAlso String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function
End Class
