' Loads the Callmanager connection settings and the last report path from a config.ini beside the
' executable into the form's text boxes, and the save button writes the connection settings back
' under the same section and keys. Recursive helpers tick or clear every CheckBox anywhere in a
' control tree. MyLog starts a timestamped log file with two header lines. The generate button
' builds an AXL listProcessNodeService request as XML text when service parameters are selected.
' Closing the form ends the whole program at once.
Imports System
Imports System.Web.Services.Protocols
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Text
Imports AXLtest2.Report_Generator4
Imports System.Drawing
Imports System.Runtime.InteropServices

Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared, so a single list is used by every Form1 instance rather than one list per form.
    ''' </summary>
    Shared lisPhone As New ArrayList
    Dim MyLogFile As String
    ''' <summary>
    ''' Created in AXLtest_Load, so B_CfgSave_Click depends on the Load event having run first.
    ''' </summary>
    Dim ConfigFile As ConfigC
    Dim components As System.ComponentModel.IContainer
    Private counter As Integer
    ''' <summary>
    ''' Public and Shared, so other code can read or set it as Form1.CancelGenerate without a form
    ''' instance; it starts as False.
    ''' </summary>
    Public Shared CancelGenerate As Boolean = False

#Region "Load"

#End Region

#Region "Buttons"

#End Region

#Region "Edit Select All - moved to scripts"
    ''' <summary>
    ''' Walks the control tree depth first, so check boxes inside group boxes, panels or tab pages
    ''' are reached as well as top-level ones. It recurses into every child, check boxes included,
    ''' and those calls end at once because they have no children.
    ''' </summary>
    Sub SelectAll(ByVal FrontControl As Control)
        For Each xControl As Control In FrontControl.Controls
            If TypeOf xControl Is CheckBox Then
                CType(xControl, CheckBox).Checked = True
            End If
            SelectAll(xControl)
        Next
    End Sub
    Private Sub EditSelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Starting at Me means every check box on the form is cleared, including those on tabs that
    ''' are not shown.
    ''' </summary>
    Private Sub EditSelectNoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DeselectAll(Me)
    End Sub
    ''' <summary>
    ''' Mirrors SelectAll with the same depth-first walk, but sets Checked to False.
    ''' </summary>
    Sub DeselectAll(ByVal FrontControl As Control)
        For Each xControl As Control In FrontControl.Controls
            If TypeOf xControl Is CheckBox Then
                CType(xControl, CheckBox).Checked = False
            End If
            DeselectAll(xControl)
        Next
    End Sub
#End Region

#Region "Detaliation"
    Sub PerformTests()
    End Sub

    Private Sub EditAutoDetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#End Region

#Region "Database"
    Private Sub EditClearDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EditStoreResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EditIncludeCiscoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#End Region
    Private Sub B_Test_AXL_Funcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#Region "Configuration"


#Region "Form2 Validations"

#End Region
#End Region

#Region "License"


    Private Shared Sub DateCycle()
    End Sub
#End Region

    Sub LoadCallMan(ByVal index As Integer)
    End Sub

    Private Sub AXLtest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The INI path is built from the executable's folder, so the same config.ini is read and
        ' written whatever the working directory.
        ConfigFile = New ConfigC(My.Application.Info.DirectoryPath + "\config.ini")
            ' The section and key names must match those in B_CfgSave_Click exactly, or a saved
            ' value is not found here on the next start.
            T_IP.Text = ConfigFile.IniReadValue("Callmanager", "IP")
            T_User.Text = ConfigFile.IniReadValue("Callmanager", "user")
            T_password.Text = ConfigFile.IniReadValue("Callmanager", "password")
        ' Read from a separate Report_Generation section, so it is not affected by saving the
        ' Callmanager settings.
        Me.T_Report.Text = ConfigFile.IniReadValue("Report_Generation", "LastGeneratedReport")
        Me.L_Detail.Text = "Ready"
        Me.L_Total.Text = "Ready"
    End Sub
    Private Sub ShowToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub clearToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub copyToClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#Region "3rd Party"
#End Region

#Region "Cancel"
    ''' <summary>
    ''' End stops the process immediately instead of only closing this form, so no further form
    ''' events run after this.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub
#End Region

    Private Sub email_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("mailto:" + "myemailaddress@somewhere.com" + "?Subject=" + "Subject Line" + "&Body=" + "This is the body of the message" + "&Attachment=" + "file path and file name")

    End Sub

    Private Sub print(ByVal groupboxx As GroupBox, ByVal line1 As String, ByVal line2 As String, ByVal visible As Boolean)
    End Sub
    Private Sub printLN(ByVal groupboxx As GroupBox, ByVal line1 As String, ByVal line2 As String, ByVal visible As Boolean)
    End Sub
    ' Commence Logging
    Function MyLog() As Boolean

        ' Any failure, such as the Detailed_Data/logs folder not existing, is caught and reported
        ' as False rather than thrown. The path is relative to the working directory, unlike
        ' config.ini.
        Try
            Dim myFile As String
            ' The hh specifier gives the hour on a 12-hour clock.
            MyLogFile = "Detailed_Data/logs/" + DateTime.Now.ToString("dd-MM-yy_hh-mm-ss") + ".txt"
            ' Concatenating DateTime.Now with a string uses the current culture's default date and
            ' time text.
            myFile = DateTime.Now + " - " + "1.0" + vbCrLf
            myFile = myFile + DateTime.Now + " - " + "Sort of Camel Inventory v1.0" + vbCrLf
            ' WriteAllText creates the file, or overwrites it if a file of that name exists, with
            ' just the two header lines.
            System.IO.File.WriteAllText(MyLogFile, myFile)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Sub WriteToLog(ByVal txt As String)
    End Sub

    Private Sub LB_log_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Generate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub B_Generate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate.Click

        ' The request is built as plain text. Chr(34) supplies the double quotes, so the opening
        ' tag reads listProcessNodeService sequence="1".
        Dim sBuilder As New System.Text.StringBuilder()
        If CB_ServiceParams.Checked = True Then
            'GET SERVICE LIST
            sBuilder.Append("<listProcessNodeService sequence=" + Chr(34) + "1" + Chr(34) + ">")
            ' The search criteria name and processNodeName are left empty.
            sBuilder.Append("<searchCriteria>")
            sBuilder.Append("<name></name>")
            sBuilder.Append("<processNodeName></processNodeName>")
            sBuilder.Append("</searchCriteria>")
            ' The returnTags block lists the fields to send back: processNodeName,
            ' servicedParameters and name.
            sBuilder.Append("<returnTags>")
            sBuilder.Append("<processNodeName></processNodeName>")
            sBuilder.Append("<servicedParameters>")
            sBuilder.Append("</servicedParameters>")
            sBuilder.Append("<name></name>")
            sBuilder.Append("</returnTags>")
            sBuilder.Append("</listProcessNodeService>")

        End If
    End Sub

#Region "Page Index Selections"


    ''' <summary>
    ''' Stacks the group box's children in Controls order. The first child goes at (10,20), and each
    ''' is sized 115x20 and placed 21 pixels below the one before, leaving a 1-pixel gap. For
    ''' example, the third child lands at (10,62).
    ''' </summary>
    Private Function SpaceGroup(ByVal GBx As GroupBox) As Boolean

        Dim p As New Point(10, 20)
        For Each ChildControl As Control In GBx.Controls
            ChildControl.Location = p
            ChildControl.Size = New Drawing.Size(115, 20)
            p.Y += 21
        Next

    End Function



#End Region

    Private Function AXLtestFuncs_Location() As String

        Return ""
    End Function

#Region "Generate"
    ''' <summary>
    ''' Writes the same three keys that AXLtest_Load reads, so the values come back on the next
    ''' start.
    ''' </summary>
    Private Sub B_CfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgSave.Click
        ConfigFile.IniWriteValue("Callmanager", "IP", T_IP.Text)
        ConfigFile.IniWriteValue("Callmanager", "user", T_User.Text)
        ConfigFile.IniWriteValue("Callmanager", "password", T_password.Text)
    End Sub

#End Region

    Private Sub B_Dir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Dir.Click
        Dim result As System.Windows.Forms.DialogResult

        ' ShowDialog is modal, so this line waits until the dialog is closed.
        result = FolderBrowserDialog1.ShowDialog
        ' Only OK shows the message, so Cancel or closing the dialog does nothing.
        If result = Windows.Forms.DialogResult.OK Then
            MsgBox("OK")
        End If
    End Sub

#Region "Run Progress - do not modify here"

#Region "Sorters"
#End Region

#End Region

    ' MAIN GENERATE BUTTON
    Private Sub MainGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub T_password_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_password.TextChanged

    End Sub

#Region "Color Select"
    ''' <summary>
    ''' As a Structure it is copied by value when assigned. The copied _pBar still refers to the
    ''' same ProgressBar control.
    ''' </summary>
    Public Structure ProgressBarParams
        Private _pBar As System.Windows.Forms.ProgressBar
        Private _Maxvalue As Integer
        Private _Value As Integer
        Private _Position As Integer
    End Structure
#End Region

    ''' <summary>
    ''' Any exception is shown in a message box with its message, source, failing method name and
    ''' stack trace, and is not rethrown.
    ''' </summary>
    Private Sub SetStatusPercent(ByVal labl As String, ByVal iVal As Integer)
        Try
            If labl = "L_Detail" Then
            End If
        Catch ex As Exception
            MessageBox.Show("E:" + ex.Message + vbCrLf + "Source: " + ex.Source + vbCrLf + "Function: " + ex.TargetSite.Name + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same error display as SetStatusPercent.
    ''' </summary>
    Private Sub SetStatus(ByVal labl As String, ByVal iVal As Integer)
        Try
            If labl = "L_Detail" Then
            End If
        Catch ex As Exception
            MessageBox.Show("E:" + ex.Message + vbCrLf + "Source: " + ex.Source + vbCrLf + "Function: " + ex.TargetSite.Name + vbCrLf + ex.StackTrace)
        End Try
    End Sub

#Region "Load LIsts"
#End Region
    
#Region "FormatString"
    Function FormatString(ByVal s As String) As String
    End Function
#End Region

#Region "Load from file / Save to file"
#End Region

    Private Sub RadioButton_D_device_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UpdateSoapStats()
    End Sub
    ''' <summary>
    ''' Shared, so it can be called without a Form1 instance.
    ''' </summary>
    Public Shared Function IsThereInternet() As Boolean
    End Function
    Private Sub isConnected()
    End Sub

#Region "License Control"

#End Region
#Region "Register Tab"
#End Region
#Region "LOG"
#End Region

#Region "License"
    Private Sub B_RegLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub CB_Format_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub B_csv_file_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub B_pdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub T_Report_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Report.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    End Sub

    Private Sub CB_PI_ByModel_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_PI_ByModel.CheckStateChanged
    End Sub
    Private Sub CB_PI_RegisteredFirst_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_PI_RegisteredFirst.CheckStateChanged
    End Sub
    Private Sub B_DirOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_DirOpen.Click
    End Sub
    Private Sub LinkLabel_Datasheet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Datasheet.LinkClicked
    End Sub
End Class
