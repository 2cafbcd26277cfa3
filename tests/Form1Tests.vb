Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub ConfigSavedOnConfigTabLoadsBackInNextForm1()
        Dim startDir As String = Directory.GetCurrentDirectory()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        ' The ini sits beside the test assembly while the working directory moves to a fresh temp
        ' folder, so the asserted file is this one.
        Dim ini As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "config.ini")
        Try
            ' The seeded section forces the save to keep existing lines and append [Callmanager]
            ' after them.
            File.WriteAllLines(ini, {"[Report_Generation]", "LastGeneratedReport=Site A"})
            Directory.SetCurrentDirectory(dir)
            Dim first As New Form1()
            first.Show()
            CType(Find(first, "TabControl1"), TabControl).SelectedTab = CType(Find(first, "Config"), TabPage)
            Find(first, "T_IP").Text = "10.1.2.3"
            Find(first, "T_User").Text = "admin"
            Find(first, "T_password").Text = "secret"
            CType(Find(first, "B_CfgSave"), Button).PerformClick()
            ' [Callmanager] lands at the end with its keys in write order.
            Assert.Equal({"[Report_Generation]", "LastGeneratedReport=Site A", "[Callmanager]", "IP=10.1.2.3", "user=admin", "password=secret"},
                         File.ReadAllLines(ini))

            ' A new form reads the same file back.
            Dim second As New Form1()
            second.Show()
            Assert.Equal("10.1.2.3", Find(second, "T_IP").Text)
            Assert.Equal("admin", Find(second, "T_User").Text)
            Assert.Equal("secret", Find(second, "T_password").Text)
            Assert.Equal("Site A", Find(second, "T_Report").Text)
            Assert.Equal("Ready", Find(second, "L_Detail").Text)
            Assert.Equal("Ready", Find(second, "L_Total").Text)
        Finally
            ' The working directory is restored first, so the temp folder is no longer current
            ' when it is deleted.
            Directory.SetCurrentDirectory(startDir)
            Directory.Delete(dir, True)
            File.Delete(ini)
        End Try
    End Sub

    ''' <summary>
    ''' The search covers nested controls, and indexing (0) throws when no control matches.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function
End Class
