Imports System.IO
Imports Xunit

Public Class ConfigCTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own temp file, and Dispose
    ''' deletes it afterwards.
    ''' </summary>
    Private ReadOnly path As String = System.IO.Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ReadGivesEmptyWhereFileSectionOrKeyIsMissing()
        ' GetTempFileName has already created an empty file, so it is deleted here to reach the
        ' missing-file case.
        File.Delete(path)
        Assert.Equal("", New ConfigC(path).IniReadValue("Callmanager", "IP"))
        File.WriteAllLines(path, {"[Other]", "IP=1", "[Callmanager]", "user=admin"})
        Dim config As New ConfigC(path)
        Assert.Equal("", config.IniReadValue("Missing", "IP"))
        ' IP exists only under [Other], so a key in another section does not count.
        Assert.Equal("", config.IniReadValue("Callmanager", "IP"))
        Assert.Equal("admin", config.IniReadValue("Callmanager", "user"))
    End Sub

    <Fact>
    Public Sub WriteReplacesValueInPlaceAndKeepsOtherLines()
        File.WriteAllLines(path, {"; comment", "[Callmanager]", "IP=old", "user=admin", "", "[Other]", "IP=other"})
        Call New ConfigC(path).IniWriteValue("Callmanager", "IP", "new")
        ' Only the text after "=" changes; the comment line, the blank line and the other
        ' section's IP stay as they were.
        Assert.Equal({"; comment", "[Callmanager]", "IP=new", "user=admin", "", "[Other]", "IP=other"}, File.ReadAllLines(path))
    End Sub

    <Fact>
    Public Sub WriteAddsKeyToItsSectionAndSectionAtEndAndCreatesFile()
        File.Delete(path)
        Dim config As New ConfigC(path)
        config.IniWriteValue("Callmanager", "IP", "10.0.0.1")
        config.IniWriteValue("Report_Generation", "LastGeneratedReport", "r1")
        ' The new key goes after IP, the section's last non-blank line, so it sits before
        ' [Report_Generation].
        config.IniWriteValue("Callmanager", "user", "admin")
        Assert.Equal({"[Callmanager]", "IP=10.0.0.1", "user=admin", "[Report_Generation]", "LastGeneratedReport=r1"}, File.ReadAllLines(path))
        Assert.Equal("admin", config.IniReadValue("Callmanager", "user"))
    End Sub

    <Fact>
    Public Sub NamesMatchWhateverTheirCase()
        File.WriteAllLines(path, {"[CALLMANAGER]", "Ip=old"})
        Dim config As New ConfigC(path)
        Assert.Equal("old", config.IniReadValue("callmanager", "IP"))
        config.IniWriteValue("Callmanager", "ip", "new")
        ' The header and the key keep their stored case, because only the value after "=" is
        ' rewritten.
        Assert.Equal({"[CALLMANAGER]", "Ip=new"}, File.ReadAllLines(path))
    End Sub
End Class
