<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormEmailSetting
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TextAttachmentPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtqEmailSettingID = New DevExpress.XtraEditors.TextEdit()
        Me.ChkShowPassword = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkChangeEmailPassword = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEmailAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LabelEmailAdd = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelPort = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelPassword = New DevExpress.XtraEditors.LabelControl()
        Me.TxtUser = New DevExpress.XtraEditors.TextEdit()
        Me.LabelUser = New DevExpress.XtraEditors.LabelControl()
        Me.TxtHost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelHost = New DevExpress.XtraEditors.LabelControl()
        Me.TextLine5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TextLine4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TextLine3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TextLine2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TextLine1 = New DevExpress.XtraEditors.TextEdit()
        Me.BtnFilePath = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSubject = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.txtEmailCc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TextAttachmentPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtqEmailSettingID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkShowPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkChangeEmailPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEmailAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtHost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLine5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLine4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLine3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLine2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextLine1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFilePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailCc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtEmailCc)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.TextAttachmentPassword)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TxtqEmailSettingID)
        Me.GroupControl1.Controls.Add(Me.ChkShowPassword)
        Me.GroupControl1.Controls.Add(Me.ChkChangeEmailPassword)
        Me.GroupControl1.Controls.Add(Me.TextEmailAddress)
        Me.GroupControl1.Controls.Add(Me.LabelEmailAdd)
        Me.GroupControl1.Controls.Add(Me.TxtPort)
        Me.GroupControl1.Controls.Add(Me.LabelPort)
        Me.GroupControl1.Controls.Add(Me.TxtPassword)
        Me.GroupControl1.Controls.Add(Me.LabelPassword)
        Me.GroupControl1.Controls.Add(Me.TxtUser)
        Me.GroupControl1.Controls.Add(Me.LabelUser)
        Me.GroupControl1.Controls.Add(Me.TxtHost)
        Me.GroupControl1.Controls.Add(Me.LabelHost)
        Me.GroupControl1.Controls.Add(Me.TextLine5)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.TextLine4)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.TextLine3)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TextLine2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TextLine1)
        Me.GroupControl1.Controls.Add(Me.BtnFilePath)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtSubject)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(626, 570)
        Me.GroupControl1.TabIndex = 15
        Me.GroupControl1.Text = "Emailing Details"
        '
        'TextAttachmentPassword
        '
        Me.TextAttachmentPassword.Location = New System.Drawing.Point(185, 278)
        Me.TextAttachmentPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextAttachmentPassword.Name = "TextAttachmentPassword"
        Me.TextAttachmentPassword.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextAttachmentPassword.Properties.Appearance.Options.UseBackColor = True
        Me.TextAttachmentPassword.Size = New System.Drawing.Size(400, 22)
        Me.TextAttachmentPassword.TabIndex = 96
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(49, 282)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(141, 16)
        Me.LabelControl5.TabIndex = 95
        Me.LabelControl5.Text = "Attachment Password  : "
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(51, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(21, 16)
        Me.LabelControl2.TabIndex = 93
        Me.LabelControl2.Text = "ID :"
        '
        'TxtqEmailSettingID
        '
        Me.TxtqEmailSettingID.Enabled = False
        Me.TxtqEmailSettingID.Location = New System.Drawing.Point(184, 34)
        Me.TxtqEmailSettingID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtqEmailSettingID.Name = "TxtqEmailSettingID"
        Me.TxtqEmailSettingID.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TxtqEmailSettingID.Properties.Appearance.Options.UseBackColor = True
        Me.TxtqEmailSettingID.Size = New System.Drawing.Size(175, 22)
        Me.TxtqEmailSettingID.TabIndex = 94
        '
        'ChkShowPassword
        '
        Me.ChkShowPassword.Location = New System.Drawing.Point(347, 486)
        Me.ChkShowPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkShowPassword.Name = "ChkShowPassword"
        Me.ChkShowPassword.Properties.Caption = "Show Password"
        Me.ChkShowPassword.Size = New System.Drawing.Size(114, 21)
        Me.ChkShowPassword.TabIndex = 92
        '
        'ChkChangeEmailPassword
        '
        Me.ChkChangeEmailPassword.Location = New System.Drawing.Point(185, 461)
        Me.ChkChangeEmailPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkChangeEmailPassword.Name = "ChkChangeEmailPassword"
        Me.ChkChangeEmailPassword.Properties.Caption = "Update Email Password"
        Me.ChkChangeEmailPassword.Size = New System.Drawing.Size(180, 21)
        Me.ChkChangeEmailPassword.TabIndex = 91
        '
        'TextEmailAddress
        '
        Me.TextEmailAddress.Location = New System.Drawing.Point(184, 310)
        Me.TextEmailAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextEmailAddress.Name = "TextEmailAddress"
        Me.TextEmailAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextEmailAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TextEmailAddress.Properties.MaxLength = 250
        Me.TextEmailAddress.Size = New System.Drawing.Size(174, 22)
        Me.TextEmailAddress.TabIndex = 90
        '
        'LabelEmailAdd
        '
        Me.LabelEmailAdd.Location = New System.Drawing.Point(50, 314)
        Me.LabelEmailAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelEmailAdd.Name = "LabelEmailAdd"
        Me.LabelEmailAdd.Size = New System.Drawing.Size(86, 16)
        Me.LabelEmailAdd.TabIndex = 89
        Me.LabelEmailAdd.Text = "Email Address:"
        '
        'TxtPort
        '
        Me.TxtPort.Location = New System.Drawing.Point(184, 370)
        Me.TxtPort.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPort.Name = "TxtPort"
        Me.TxtPort.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPort.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPort.Properties.MaxLength = 100
        Me.TxtPort.Size = New System.Drawing.Size(65, 22)
        Me.TxtPort.TabIndex = 88
        '
        'LabelPort
        '
        Me.LabelPort.Location = New System.Drawing.Point(51, 377)
        Me.LabelPort.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(63, 16)
        Me.LabelPort.TabIndex = 87
        Me.LabelPort.Text = "Email Port:"
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(184, 485)
        Me.TxtPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPassword.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(153, 22)
        Me.TxtPassword.TabIndex = 86
        '
        'LabelPassword
        '
        Me.LabelPassword.Location = New System.Drawing.Point(51, 488)
        Me.LabelPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(60, 16)
        Me.LabelPassword.TabIndex = 85
        Me.LabelPassword.Text = "Password:"
        '
        'TxtUser
        '
        Me.TxtUser.Location = New System.Drawing.Point(184, 404)
        Me.TxtUser.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtUser.Name = "TxtUser"
        Me.TxtUser.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtUser.Properties.Appearance.Options.UseBackColor = True
        Me.TxtUser.Properties.MaxLength = 250
        Me.TxtUser.Size = New System.Drawing.Size(174, 22)
        Me.TxtUser.TabIndex = 84
        '
        'LabelUser
        '
        Me.LabelUser.Location = New System.Drawing.Point(51, 410)
        Me.LabelUser.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Size = New System.Drawing.Size(64, 16)
        Me.LabelUser.TabIndex = 83
        Me.LabelUser.Text = "UserName:"
        '
        'TxtHost
        '
        Me.TxtHost.Location = New System.Drawing.Point(184, 341)
        Me.TxtHost.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtHost.Name = "TxtHost"
        Me.TxtHost.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtHost.Properties.Appearance.Options.UseBackColor = True
        Me.TxtHost.Properties.MaxLength = 250
        Me.TxtHost.Size = New System.Drawing.Size(174, 22)
        Me.TxtHost.TabIndex = 82
        '
        'LabelHost
        '
        Me.LabelHost.Location = New System.Drawing.Point(51, 346)
        Me.LabelHost.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelHost.Name = "LabelHost"
        Me.LabelHost.Size = New System.Drawing.Size(65, 16)
        Me.LabelHost.TabIndex = 81
        Me.LabelHost.Text = "Email Host:"
        '
        'TextLine5
        '
        Me.TextLine5.Location = New System.Drawing.Point(185, 217)
        Me.TextLine5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextLine5.Name = "TextLine5"
        Me.TextLine5.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextLine5.Properties.Appearance.Options.UseBackColor = True
        Me.TextLine5.Size = New System.Drawing.Size(400, 22)
        Me.TextLine5.TabIndex = 80
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(52, 220)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl11.TabIndex = 79
        Me.LabelControl11.Text = "Email Line 5:"
        '
        'TextLine4
        '
        Me.TextLine4.Location = New System.Drawing.Point(185, 186)
        Me.TextLine4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextLine4.Name = "TextLine4"
        Me.TextLine4.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextLine4.Properties.Appearance.Options.UseBackColor = True
        Me.TextLine4.Size = New System.Drawing.Size(400, 22)
        Me.TextLine4.TabIndex = 78
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(52, 190)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl10.TabIndex = 77
        Me.LabelControl10.Text = "Email Line 4:"
        '
        'TextLine3
        '
        Me.TextLine3.Location = New System.Drawing.Point(185, 158)
        Me.TextLine3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextLine3.Name = "TextLine3"
        Me.TextLine3.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextLine3.Properties.Appearance.Options.UseBackColor = True
        Me.TextLine3.Size = New System.Drawing.Size(400, 22)
        Me.TextLine3.TabIndex = 76
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(52, 160)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl9.TabIndex = 75
        Me.LabelControl9.Text = "Email Line 3:"
        '
        'TextLine2
        '
        Me.TextLine2.Location = New System.Drawing.Point(185, 127)
        Me.TextLine2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextLine2.Name = "TextLine2"
        Me.TextLine2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextLine2.Properties.Appearance.Options.UseBackColor = True
        Me.TextLine2.Size = New System.Drawing.Size(400, 22)
        Me.TextLine2.TabIndex = 74
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(52, 130)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl4.TabIndex = 73
        Me.LabelControl4.Text = "Email Line 2:"
        '
        'TextLine1
        '
        Me.TextLine1.Location = New System.Drawing.Point(185, 98)
        Me.TextLine1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextLine1.Name = "TextLine1"
        Me.TextLine1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextLine1.Properties.Appearance.Options.UseBackColor = True
        Me.TextLine1.Size = New System.Drawing.Size(400, 22)
        Me.TextLine1.TabIndex = 72
        '
        'BtnFilePath
        '
        Me.BtnFilePath.Location = New System.Drawing.Point(185, 247)
        Me.BtnFilePath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnFilePath.Name = "BtnFilePath"
        Me.BtnFilePath.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.BtnFilePath.Properties.Appearance.Options.UseBackColor = True
        Me.BtnFilePath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.BtnFilePath.Properties.MaxLength = 50
        Me.BtnFilePath.Size = New System.Drawing.Size(276, 22)
        Me.BtnFilePath.TabIndex = 50
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(52, 254)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl3.TabIndex = 49
        Me.LabelControl3.Text = "File Path:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(52, 101)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Email Line 1:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(52, 71)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(48, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Subject:"
        '
        'TxtSubject
        '
        Me.TxtSubject.Location = New System.Drawing.Point(185, 68)
        Me.TxtSubject.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSubject.Name = "TxtSubject"
        Me.TxtSubject.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSubject.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSubject.Size = New System.Drawing.Size(436, 22)
        Me.TxtSubject.TabIndex = 9
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(468, 508)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(145, 47)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "&Save"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(626, 80)
        Me.PcHeader.TabIndex = 14
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(70, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Emailing"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(36, 2)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(75, 75)
        Me.PicLogo.TabIndex = 0
        '
        'txtEmailCc
        '
        Me.txtEmailCc.Location = New System.Drawing.Point(184, 436)
        Me.txtEmailCc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtEmailCc.Name = "txtEmailCc"
        Me.txtEmailCc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEmailCc.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmailCc.Properties.MaxLength = 250
        Me.txtEmailCc.Size = New System.Drawing.Size(401, 22)
        Me.txtEmailCc.TabIndex = 98
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(51, 439)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl6.TabIndex = 97
        Me.LabelControl6.Text = "Email Cc :"
        '
        'FormEmailSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 650)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEmailSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormEmailSetting"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TextAttachmentPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtqEmailSettingID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkShowPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkChangeEmailPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEmailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtHost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLine5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLine4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLine3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLine2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextLine1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFilePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailCc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnFilePath As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TextLine5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextLine4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextLine3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextLine2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextLine1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEmailAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelEmailAdd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtHost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelHost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkChangeEmailPassword As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkShowPassword As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtqEmailSettingID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextAttachmentPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailCc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
