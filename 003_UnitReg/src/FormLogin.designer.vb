<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLogin
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLogin))
        Me.LblUsername = New DevExpress.XtraEditors.LabelControl()
        Me.LblPassword = New DevExpress.XtraEditors.LabelControl()
        Me.TxtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.TxtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.GcLogin = New DevExpress.XtraEditors.GroupControl()
        Me.lblTimeout = New DevExpress.XtraEditors.LabelControl()
        Me.TxtServiceTimeOut = New DevExpress.XtraEditors.TextEdit()
        Me.lblWebServices = New DevExpress.XtraEditors.LabelControl()
        Me.TxtWebService = New DevExpress.XtraEditors.TextEdit()
        Me.BtnLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.TxtUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcLogin.SuspendLayout()
        CType(Me.TxtServiceTimeOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtWebService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblUsername
        '
        Me.LblUsername.Location = New System.Drawing.Point(99, 46)
        Me.LblUsername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(52, 13)
        Me.LblUsername.TabIndex = 0
        Me.LblUsername.Text = "Username:"
        '
        'LblPassword
        '
        Me.LblPassword.Location = New System.Drawing.Point(99, 70)
        Me.LblPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(50, 13)
        Me.LblPassword.TabIndex = 1
        Me.LblPassword.Text = "Password:"
        '
        'TxtUsername
        '
        Me.TxtUsername.EditValue = ""
        Me.TxtUsername.Location = New System.Drawing.Point(218, 43)
        Me.TxtUsername.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtUsername.Properties.Appearance.Options.UseBackColor = True
        Me.TxtUsername.Size = New System.Drawing.Size(175, 20)
        Me.TxtUsername.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtUsername, ConditionValidationRule1)
        '
        'TxtPassword
        '
        Me.TxtPassword.EditValue = ""
        Me.TxtPassword.Location = New System.Drawing.Point(218, 67)
        Me.TxtPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPassword.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPassword.Properties.UseSystemPasswordChar = True
        Me.TxtPassword.Size = New System.Drawing.Size(175, 20)
        Me.TxtPassword.TabIndex = 3
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtPassword, ConditionValidationRule2)
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(498, 65)
        Me.PcHeader.TabIndex = 5
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 16)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(92, 23)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "OneRegistry"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = Global.UnitReg.My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(37, 2)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(64, 61)
        Me.PicLogo.TabIndex = 0
        '
        'GcLogin
        '
        Me.GcLogin.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GcLogin.Appearance.Options.UseBackColor = True
        Me.GcLogin.Controls.Add(Me.lblTimeout)
        Me.GcLogin.Controls.Add(Me.TxtServiceTimeOut)
        Me.GcLogin.Controls.Add(Me.lblWebServices)
        Me.GcLogin.Controls.Add(Me.TxtWebService)
        Me.GcLogin.Controls.Add(Me.TxtUsername)
        Me.GcLogin.Controls.Add(Me.LblUsername)
        Me.GcLogin.Controls.Add(Me.BtnLogin)
        Me.GcLogin.Controls.Add(Me.LblPassword)
        Me.GcLogin.Controls.Add(Me.TxtPassword)
        Me.GcLogin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcLogin.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GcLogin.Location = New System.Drawing.Point(0, 65)
        Me.GcLogin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GcLogin.Name = "GcLogin"
        Me.GcLogin.Size = New System.Drawing.Size(498, 203)
        Me.GcLogin.TabIndex = 6
        Me.GcLogin.Text = "Login"
        '
        'lblTimeout
        '
        Me.lblTimeout.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeout.Appearance.Options.UseFont = True
        Me.lblTimeout.Location = New System.Drawing.Point(99, 175)
        Me.lblTimeout.Name = "lblTimeout"
        Me.lblTimeout.Size = New System.Drawing.Size(48, 13)
        Me.lblTimeout.TabIndex = 104
        Me.lblTimeout.Text = "lblTimeout"
        Me.lblTimeout.Visible = False
        '
        'TxtServiceTimeOut
        '
        Me.TxtServiceTimeOut.EditValue = "1440"
        Me.TxtServiceTimeOut.Location = New System.Drawing.Point(218, 172)
        Me.TxtServiceTimeOut.Name = "TxtServiceTimeOut"
        Me.TxtServiceTimeOut.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.TxtServiceTimeOut.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtServiceTimeOut.Properties.Appearance.Options.UseFont = True
        Me.TxtServiceTimeOut.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TxtServiceTimeOut.Size = New System.Drawing.Size(37, 20)
        Me.TxtServiceTimeOut.TabIndex = 102
        Me.TxtServiceTimeOut.Visible = False
        '
        'lblWebServices
        '
        Me.lblWebServices.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebServices.Appearance.Options.UseFont = True
        Me.lblWebServices.Location = New System.Drawing.Point(99, 149)
        Me.lblWebServices.Name = "lblWebServices"
        Me.lblWebServices.Size = New System.Drawing.Size(72, 13)
        Me.lblWebServices.TabIndex = 103
        Me.lblWebServices.Text = "lblWebServices"
        Me.lblWebServices.Visible = False
        '
        'TxtWebService
        '
        Me.TxtWebService.Location = New System.Drawing.Point(218, 146)
        Me.TxtWebService.Name = "TxtWebService"
        Me.TxtWebService.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWebService.Properties.Appearance.Options.UseFont = True
        Me.TxtWebService.Size = New System.Drawing.Size(225, 20)
        Me.TxtWebService.TabIndex = 101
        Me.TxtWebService.Visible = False
        '
        'BtnLogin
        '
        Me.BtnLogin.ImageOptions.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Login
        Me.BtnLogin.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.BtnLogin.ImageOptions.ImageToTextIndent = 10
        Me.BtnLogin.Location = New System.Drawing.Point(218, 101)
        Me.BtnLogin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(100, 40)
        Me.BtnLogin.TabIndex = 4
        Me.BtnLogin.Text = "Login"
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormLogin
        '
        Me.AcceptButton = Me.BtnLogin
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 268)
        Me.Controls.Add(Me.GcLogin)
        Me.Controls.Add(Me.PcHeader)
        Me.IconOptions.Icon = CType(resources.GetObject("FormLogin.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OneRegistry"
        CType(Me.TxtUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcLogin.ResumeLayout(False)
        Me.GcLogin.PerformLayout()
        CType(Me.TxtServiceTimeOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtWebService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblUsername As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GcLogin As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents lblTimeout As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtServiceTimeOut As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblWebServices As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtWebService As DevExpress.XtraEditors.TextEdit
End Class
