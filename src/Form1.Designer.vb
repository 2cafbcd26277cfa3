<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Generate = New System.Windows.Forms.TabPage
        Me.L_ReportFor = New System.Windows.Forms.Label
        Me.T_Report = New System.Windows.Forms.TextBox
        Me.CB_ServiceParams = New System.Windows.Forms.CheckBox
        Me.B_Dir = New System.Windows.Forms.Button
        Me.B_Generate = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.L_Detail = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.L_Total = New System.Windows.Forms.Label
        Me.Config = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.T_IP = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.T_User = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.T_password = New System.Windows.Forms.TextBox
        Me.B_CfgSave = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.TabControl1.SuspendLayout()
        Me.Generate.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Config.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Generate)
        Me.TabControl1.Controls.Add(Me.Config)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(456, 266)
        Me.TabControl1.TabIndex = 0
        '
        'Generate
        '
        Me.Generate.Controls.Add(Me.L_ReportFor)
        Me.Generate.Controls.Add(Me.T_Report)
        Me.Generate.Controls.Add(Me.CB_ServiceParams)
        Me.Generate.Controls.Add(Me.B_Dir)
        Me.Generate.Controls.Add(Me.B_Generate)
        Me.Generate.Controls.Add(Me.GroupBox2)
        Me.Generate.Controls.Add(Me.GroupBox1)
        Me.Generate.Location = New System.Drawing.Point(4, 22)
        Me.Generate.Name = "Generate"
        Me.Generate.Padding = New System.Windows.Forms.Padding(3)
        Me.Generate.Size = New System.Drawing.Size(448, 240)
        Me.Generate.TabIndex = 0
        Me.Generate.Text = "Generate"
        '
        'L_ReportFor
        '
        Me.L_ReportFor.AutoSize = True
        Me.L_ReportFor.Location = New System.Drawing.Point(6, 15)
        Me.L_ReportFor.Name = "L_ReportFor"
        Me.L_ReportFor.Size = New System.Drawing.Size(60, 13)
        Me.L_ReportFor.TabIndex = 0
        Me.L_ReportFor.Text = "Report for:"
        '
        'T_Report
        '
        Me.T_Report.Location = New System.Drawing.Point(90, 12)
        Me.T_Report.Name = "T_Report"
        Me.T_Report.Size = New System.Drawing.Size(340, 20)
        Me.T_Report.TabIndex = 1
        '
        'CB_ServiceParams
        '
        Me.CB_ServiceParams.AutoSize = True
        Me.CB_ServiceParams.Location = New System.Drawing.Point(9, 45)
        Me.CB_ServiceParams.Name = "CB_ServiceParams"
        Me.CB_ServiceParams.Size = New System.Drawing.Size(120, 17)
        Me.CB_ServiceParams.TabIndex = 2
        Me.CB_ServiceParams.Text = "Service Parameters"
        Me.CB_ServiceParams.UseVisualStyleBackColor = True
        '
        'B_Dir
        '
        Me.B_Dir.Location = New System.Drawing.Point(9, 75)
        Me.B_Dir.Name = "B_Dir"
        Me.B_Dir.Size = New System.Drawing.Size(100, 23)
        Me.B_Dir.TabIndex = 3
        Me.B_Dir.Text = "Folder..."
        Me.B_Dir.UseVisualStyleBackColor = True
        '
        'B_Generate
        '
        Me.B_Generate.Location = New System.Drawing.Point(330, 75)
        Me.B_Generate.Name = "B_Generate"
        Me.B_Generate.Size = New System.Drawing.Size(100, 23)
        Me.B_Generate.TabIndex = 4
        Me.B_Generate.Text = "Generate"
        Me.B_Generate.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.L_Detail)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 50)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Detail"
        '
        'L_Detail
        '
        Me.L_Detail.AutoSize = True
        Me.L_Detail.Location = New System.Drawing.Point(10, 22)
        Me.L_Detail.Name = "L_Detail"
        Me.L_Detail.Size = New System.Drawing.Size(38, 13)
        Me.L_Detail.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_Total)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 50)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Total"
        '
        'L_Total
        '
        Me.L_Total.AutoSize = True
        Me.L_Total.Location = New System.Drawing.Point(10, 22)
        Me.L_Total.Name = "L_Total"
        Me.L_Total.Size = New System.Drawing.Size(38, 13)
        Me.L_Total.TabIndex = 0
        '
        'Config
        '
        Me.Config.Controls.Add(Me.GroupBox4)
        Me.Config.Location = New System.Drawing.Point(4, 22)
        Me.Config.Name = "Config"
        Me.Config.Padding = New System.Windows.Forms.Padding(3)
        Me.Config.Size = New System.Drawing.Size(448, 240)
        Me.Config.TabIndex = 1
        Me.Config.Text = "Config"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.T_IP)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.T_User)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.T_password)
        Me.GroupBox4.Controls.Add(Me.B_CfgSave)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(424, 150)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Callmanager"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "IP"
        '
        'T_IP
        '
        Me.T_IP.Location = New System.Drawing.Point(90, 22)
        Me.T_IP.Name = "T_IP"
        Me.T_IP.Size = New System.Drawing.Size(200, 20)
        Me.T_IP.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "User"
        '
        'T_User
        '
        Me.T_User.Location = New System.Drawing.Point(90, 52)
        Me.T_User.Name = "T_User"
        Me.T_User.Size = New System.Drawing.Size(200, 20)
        Me.T_User.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Password"
        '
        'T_password
        '
        Me.T_password.Location = New System.Drawing.Point(90, 82)
        Me.T_password.Name = "T_password"
        Me.T_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_password.Size = New System.Drawing.Size(200, 20)
        Me.T_password.TabIndex = 5
        '
        'B_CfgSave
        '
        Me.B_CfgSave.Location = New System.Drawing.Point(90, 112)
        Me.B_CfgSave.Name = "B_CfgSave"
        Me.B_CfgSave.Size = New System.Drawing.Size(75, 23)
        Me.B_CfgSave.TabIndex = 6
        Me.B_CfgSave.Text = "Save"
        Me.B_CfgSave.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 290)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "AXLtest2"
        Me.TabControl1.ResumeLayout(False)
        Me.Generate.ResumeLayout(False)
        Me.Generate.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Config.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Generate As System.Windows.Forms.TabPage
    Friend WithEvents Config As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PB_Detail As System.Windows.Forms.ProgressBar
    Friend WithEvents L_Detail As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PB_Total As System.Windows.Forms.ProgressBar
    Friend WithEvents L_Total As System.Windows.Forms.Label
    Friend WithEvents B_Test_AXL_Funcs As System.Windows.Forms.Button
    Friend WithEvents LB_log As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Extensions As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_password As System.Windows.Forms.TextBox
    Friend WithEvents T_User As System.Windows.Forms.TextBox
    Friend WithEvents T_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B_CfgCancel As System.Windows.Forms.Button
    Friend WithEvents B_CfgSave As System.Windows.Forms.Button
    Friend WithEvents About As System.Windows.Forms.TabPage
    Friend WithEvents B_Generate As System.Windows.Forms.Button
    Friend WithEvents CB_ServiceParams As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CCMgroups As System.Windows.Forms.CheckBox
    Friend WithEvents CB_System As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Regions As System.Windows.Forms.CheckBox
    Friend WithEvents CB_SRST As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Locations As System.Windows.Forms.CheckBox
    Friend WithEvents CB_DevicePools As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Nodes As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Partitions As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CSS As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Devices As System.Windows.Forms.CheckBox
    Friend WithEvents CB_RoutePlan As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Trunk As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Gateway As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Gatekeeper As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CTIRoutePoint As System.Windows.Forms.CheckBox
    Friend WithEvents ReadMe As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CB_Users As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CB_Feature As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ForcedAuthorizationCode As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ClientMatterCode As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PhoneServices As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PickupGrp As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CallPark As System.Windows.Forms.CheckBox
    Friend WithEvents CB_MeetMe As System.Windows.Forms.CheckBox
    Friend WithEvents CB_VoiceMail As System.Windows.Forms.CheckBox
    Friend WithEvents CB_RoutePattern As System.Windows.Forms.CheckBox
    Friend WithEvents CB_TP As System.Windows.Forms.CheckBox
    Friend WithEvents CB_AAR As System.Windows.Forms.CheckBox
    Friend WithEvents CB_MediaResource As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Service As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CB_HuntLists As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CB_SwVersions As System.Windows.Forms.CheckBox
    Friend WithEvents L_Comment As System.Windows.Forms.Label
    Friend WithEvents L_ReportFor As System.Windows.Forms.Label
    Friend WithEvents T_Comment As System.Windows.Forms.TextBox
    Friend WithEvents T_Report As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_OutputPath As System.Windows.Forms.TextBox
    Friend WithEvents B_Dir As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents T_HID As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents L_License As System.Windows.Forms.Label
    Friend WithEvents L_License_Register As System.Windows.Forms.Label
    Friend WithEvents LinkLabelGetLicense As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelEULA As System.Windows.Forms.LinkLabel
    Friend WithEvents B_ImportLicense As System.Windows.Forms.Button
    Friend WithEvents L_then As System.Windows.Forms.Label
    Friend WithEvents CB_DeviceDefaults As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_LicenseLimits As System.Windows.Forms.GroupBox
    Friend WithEvents L_Limit1 As System.Windows.Forms.Label
    Friend WithEvents L_Limit3 As System.Windows.Forms.Label
    Friend WithEvents L_Limit2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents B_Generate_Test As System.Windows.Forms.Button
    Friend WithEvents CB_Format As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CB_DateTimeGroup As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Softkey As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Button As System.Windows.Forms.CheckBox
    Friend WithEvents CB_DeviceProfile As System.Windows.Forms.CheckBox
    Friend WithEvents CB_DeviceSettings As System.Windows.Forms.CheckBox
    Friend WithEvents CB_RouteplanReport As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Extensions_D As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CTI_D As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CTI As System.Windows.Forms.CheckBox
    Friend WithEvents CB_DeviceProfile_D As System.Windows.Forms.CheckBox
    Friend WithEvents SOAP_TxRxMsgs As System.Windows.Forms.Label
    Friend WithEvents SOAP_TxRxBytes As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents L_Soap_Stats_TxRx As System.Windows.Forms.Label
    Friend WithEvents L_Soap_Stats_TxRxB As System.Windows.Forms.Label
    Friend WithEvents B_Generate_Inventory As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_ViewReport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelCCMreporter As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_ReleaseNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_PI_Sort As System.Windows.Forms.ComboBox
    Friend WithEvents CB_PI_ByModel As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PI_RegisteredFirst As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents B_DirOpen As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_Datasheet As System.Windows.Forms.LinkLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
