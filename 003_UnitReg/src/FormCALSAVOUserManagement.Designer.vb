<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOUserManagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOUserManagement))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CompareAgainstControlValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule = New DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule()
        Me.TxtPassword2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnResetPassword = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLastLogin = New DevExpress.XtraEditors.LabelControl()
        Me.lblLastLogin = New DevExpress.XtraEditors.LabelControl()
        Me.chkResetPass = New DevExpress.XtraEditors.CheckEdit()
        Me.txtLpc = New DevExpress.XtraEditors.LabelControl()
        Me.lblResetPassOnNextLogin = New DevExpress.XtraEditors.LabelControl()
        Me.lblLpc = New DevExpress.XtraEditors.LabelControl()
        Me.lblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.TxtWpc = New DevExpress.XtraEditors.LabelControl()
        Me.dtEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblWpc = New DevExpress.XtraEditors.LabelControl()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.chkDormant = New DevExpress.XtraEditors.CheckEdit()
        Me.lblDormant = New DevExpress.XtraEditors.LabelControl()
        Me.chkSuspend = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSuspend = New DevExpress.XtraEditors.LabelControl()
        Me.chkPasswordExpiry = New DevExpress.XtraEditors.CheckEdit()
        Me.lblPasswordExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkRole = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.chkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chkLocked = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtJobTitle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtLastName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFirstName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtUserID = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPassword1 = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpPassword = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.TxtPassword2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkResetPass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDormant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSuspend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPasswordExpiry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkRole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLocked.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtJobTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLastName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFirstName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPassword1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtPassword2
        '
        Me.TxtPassword2.Location = New System.Drawing.Point(167, 98)
        Me.TxtPassword2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPassword2.Name = "TxtPassword2"
        Me.TxtPassword2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPassword2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPassword2.Properties.UseSystemPasswordChar = True
        Me.TxtPassword2.Size = New System.Drawing.Size(100, 22)
        Me.TxtPassword2.TabIndex = 10
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtPassword2, ConditionValidationRule1)
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Controls.Add(Me.txtLastLogin)
        Me.GroupControl1.Controls.Add(Me.lblLastLogin)
        Me.GroupControl1.Controls.Add(Me.chkResetPass)
        Me.GroupControl1.Controls.Add(Me.txtLpc)
        Me.GroupControl1.Controls.Add(Me.lblResetPassOnNextLogin)
        Me.GroupControl1.Controls.Add(Me.lblLpc)
        Me.GroupControl1.Controls.Add(Me.lblEndDate)
        Me.GroupControl1.Controls.Add(Me.TxtWpc)
        Me.GroupControl1.Controls.Add(Me.dtEndDate)
        Me.GroupControl1.Controls.Add(Me.lblWpc)
        Me.GroupControl1.Controls.Add(Me.lblStartDate)
        Me.GroupControl1.Controls.Add(Me.dtStartDate)
        Me.GroupControl1.Controls.Add(Me.chkDormant)
        Me.GroupControl1.Controls.Add(Me.lblDormant)
        Me.GroupControl1.Controls.Add(Me.chkSuspend)
        Me.GroupControl1.Controls.Add(Me.lblSuspend)
        Me.GroupControl1.Controls.Add(Me.chkPasswordExpiry)
        Me.GroupControl1.Controls.Add(Me.lblPasswordExpiry)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.ChkRole)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.chkActive)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.chkLocked)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.TxtMobile)
        Me.GroupControl1.Controls.Add(Me.TxtTel)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TxtEmail)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TxtJobTitle)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.TxtLastName)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TxtFirstName)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TxtPassword2)
        Me.GroupControl1.Controls.Add(Me.TxtUserID)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtPassword1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(657, 654)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "User Details"
        '
        'btnResetPassword
        '
        Me.btnResetPassword.ImageOptions.Image = CType(resources.GetObject("btnResetPassword.ImageOptions.Image"), System.Drawing.Image)
        Me.btnResetPassword.Location = New System.Drawing.Point(34, 13)
        Me.btnResetPassword.Name = "btnResetPassword"
        Me.btnResetPassword.Size = New System.Drawing.Size(161, 47)
        Me.btnResetPassword.TabIndex = 71
        Me.btnResetPassword.Text = "Reset Password"
        '
        'txtLastLogin
        '
        Me.txtLastLogin.Location = New System.Drawing.Point(167, 526)
        Me.txtLastLogin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtLastLogin.Name = "txtLastLogin"
        Me.txtLastLogin.Size = New System.Drawing.Size(67, 16)
        Me.txtLastLogin.TabIndex = 48
        Me.txtLastLogin.Text = "txtLastLogin"
        '
        'lblLastLogin
        '
        Me.lblLastLogin.Location = New System.Drawing.Point(36, 526)
        Me.lblLastLogin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblLastLogin.Name = "lblLastLogin"
        Me.lblLastLogin.Size = New System.Drawing.Size(57, 16)
        Me.lblLastLogin.TabIndex = 47
        Me.lblLastLogin.Text = "Last Login"
        '
        'chkResetPass
        '
        Me.chkResetPass.Location = New System.Drawing.Point(167, 432)
        Me.chkResetPass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkResetPass.Name = "chkResetPass"
        Me.chkResetPass.Properties.Caption = ""
        Me.chkResetPass.Size = New System.Drawing.Size(75, 24)
        Me.chkResetPass.TabIndex = 70
        Me.chkResetPass.ToolTip = "Force user to reset password in next login"
        '
        'txtLpc
        '
        Me.txtLpc.Location = New System.Drawing.Point(167, 546)
        Me.txtLpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtLpc.Name = "txtLpc"
        Me.txtLpc.Size = New System.Drawing.Size(33, 16)
        Me.txtLpc.TabIndex = 46
        Me.txtLpc.Text = "txtLpc"
        '
        'lblResetPassOnNextLogin
        '
        Me.lblResetPassOnNextLogin.Location = New System.Drawing.Point(38, 436)
        Me.lblResetPassOnNextLogin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblResetPassOnNextLogin.Name = "lblResetPassOnNextLogin"
        Me.lblResetPassOnNextLogin.Size = New System.Drawing.Size(91, 16)
        Me.lblResetPassOnNextLogin.TabIndex = 69
        Me.lblResetPassOnNextLogin.Text = "Reset Password"
        Me.lblResetPassOnNextLogin.ToolTip = "Force user reset password in next login"
        '
        'lblLpc
        '
        Me.lblLpc.Location = New System.Drawing.Point(36, 546)
        Me.lblLpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblLpc.Name = "lblLpc"
        Me.lblLpc.Size = New System.Drawing.Size(100, 16)
        Me.lblLpc.TabIndex = 45
        Me.lblLpc.Text = "Last Pass Change"
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(38, 492)
        Me.lblEndDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(51, 16)
        Me.lblEndDate.TabIndex = 68
        Me.lblEndDate.Text = "End Date"
        '
        'TxtWpc
        '
        Me.TxtWpc.Location = New System.Drawing.Point(167, 566)
        Me.TxtWpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtWpc.Name = "TxtWpc"
        Me.TxtWpc.Size = New System.Drawing.Size(85, 16)
        Me.TxtWpc.TabIndex = 44
        Me.TxtWpc.Text = "LabelControl12"
        '
        'dtEndDate
        '
        Me.dtEndDate.EditValue = Nothing
        Me.dtEndDate.Location = New System.Drawing.Point(167, 489)
        Me.dtEndDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtEndDate.Size = New System.Drawing.Size(100, 22)
        Me.dtEndDate.TabIndex = 66
        '
        'lblWpc
        '
        Me.lblWpc.Location = New System.Drawing.Point(36, 566)
        Me.lblWpc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblWpc.Name = "lblWpc"
        Me.lblWpc.Size = New System.Drawing.Size(105, 16)
        Me.lblWpc.TabIndex = 43
        Me.lblWpc.Text = "Wrong Pass Count"
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(38, 464)
        Me.lblStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(58, 16)
        Me.lblStartDate.TabIndex = 67
        Me.lblStartDate.Text = "Start Date"
        '
        'dtStartDate
        '
        Me.dtStartDate.EditValue = Nothing
        Me.dtStartDate.Location = New System.Drawing.Point(167, 460)
        Me.dtStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtStartDate.Size = New System.Drawing.Size(100, 22)
        Me.dtStartDate.TabIndex = 65
        '
        'chkDormant
        '
        Me.chkDormant.Location = New System.Drawing.Point(167, 404)
        Me.chkDormant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkDormant.Name = "chkDormant"
        Me.chkDormant.Properties.Caption = ""
        Me.chkDormant.Size = New System.Drawing.Size(75, 24)
        Me.chkDormant.TabIndex = 64
        '
        'lblDormant
        '
        Me.lblDormant.Location = New System.Drawing.Point(38, 407)
        Me.lblDormant.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblDormant.Name = "lblDormant"
        Me.lblDormant.Size = New System.Drawing.Size(49, 16)
        Me.lblDormant.TabIndex = 63
        Me.lblDormant.Text = "Dormant"
        '
        'chkSuspend
        '
        Me.chkSuspend.Location = New System.Drawing.Point(167, 378)
        Me.chkSuspend.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkSuspend.Name = "chkSuspend"
        Me.chkSuspend.Properties.Caption = ""
        Me.chkSuspend.Size = New System.Drawing.Size(75, 24)
        Me.chkSuspend.TabIndex = 62
        '
        'lblSuspend
        '
        Me.lblSuspend.Location = New System.Drawing.Point(38, 382)
        Me.lblSuspend.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblSuspend.Name = "lblSuspend"
        Me.lblSuspend.Size = New System.Drawing.Size(49, 16)
        Me.lblSuspend.TabIndex = 61
        Me.lblSuspend.Text = "Suspend"
        '
        'chkPasswordExpiry
        '
        Me.chkPasswordExpiry.Location = New System.Drawing.Point(167, 352)
        Me.chkPasswordExpiry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkPasswordExpiry.Name = "chkPasswordExpiry"
        Me.chkPasswordExpiry.Properties.Caption = ""
        Me.chkPasswordExpiry.Size = New System.Drawing.Size(75, 24)
        Me.chkPasswordExpiry.TabIndex = 60
        '
        'lblPasswordExpiry
        '
        Me.lblPasswordExpiry.Location = New System.Drawing.Point(38, 356)
        Me.lblPasswordExpiry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblPasswordExpiry.Name = "lblPasswordExpiry"
        Me.lblPasswordExpiry.Size = New System.Drawing.Size(93, 16)
        Me.lblPasswordExpiry.TabIndex = 59
        Me.lblPasswordExpiry.Text = "Password Expiry"
        Me.lblPasswordExpiry.ToolTip = "Indicate user's password expired."
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(342, 46)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl11.TabIndex = 31
        Me.LabelControl11.Text = "Role:"
        '
        'ChkRole
        '
        Me.ChkRole.Location = New System.Drawing.Point(342, 68)
        Me.ChkRole.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkRole.Name = "ChkRole"
        Me.ChkRole.Size = New System.Drawing.Size(303, 471)
        Me.ChkRole.TabIndex = 30
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(38, 327)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl10.TabIndex = 29
        Me.LabelControl10.Text = "Active:"
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(167, 324)
        Me.chkActive.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = ""
        Me.chkActive.Size = New System.Drawing.Size(75, 24)
        Me.chkActive.TabIndex = 28
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(38, 300)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl9.TabIndex = 27
        Me.LabelControl9.Text = "Locked:"
        '
        'chkLocked
        '
        Me.chkLocked.Location = New System.Drawing.Point(167, 297)
        Me.chkLocked.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkLocked.Name = "chkLocked"
        Me.chkLocked.Properties.Caption = ""
        Me.chkLocked.Size = New System.Drawing.Size(75, 24)
        Me.chkLocked.TabIndex = 26
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(36, 270)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl7.TabIndex = 23
        Me.LabelControl7.Text = "Mobile:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(36, 242)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = "Tel:"
        '
        'TxtMobile
        '
        Me.TxtMobile.Location = New System.Drawing.Point(167, 267)
        Me.TxtMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMobile.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMobile.Size = New System.Drawing.Size(150, 22)
        Me.TxtMobile.TabIndex = 21
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtMobile, ConditionValidationRule2)
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(167, 239)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTel.Size = New System.Drawing.Size(150, 22)
        Me.TxtTel.TabIndex = 20
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtTel, ConditionValidationRule3)
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(36, 214)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl5.TabIndex = 19
        Me.LabelControl5.Text = "Email:"
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(167, 210)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmail.Size = New System.Drawing.Size(150, 22)
        Me.TxtEmail.TabIndex = 18
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtEmail, ConditionValidationRule4)
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(36, 186)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 17
        Me.LabelControl4.Text = "Job Title:"
        '
        'TxtJobTitle
        '
        Me.TxtJobTitle.Location = New System.Drawing.Point(167, 183)
        Me.TxtJobTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtJobTitle.Name = "TxtJobTitle"
        Me.TxtJobTitle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtJobTitle.Properties.Appearance.Options.UseBackColor = True
        Me.TxtJobTitle.Size = New System.Drawing.Size(150, 22)
        Me.TxtJobTitle.TabIndex = 16
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtJobTitle, ConditionValidationRule5)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(36, 158)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Last Name:"
        '
        'TxtLastName
        '
        Me.TxtLastName.Location = New System.Drawing.Point(167, 155)
        Me.TxtLastName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtLastName.Name = "TxtLastName"
        Me.TxtLastName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtLastName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtLastName.Size = New System.Drawing.Size(150, 22)
        Me.TxtLastName.TabIndex = 14
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtLastName, ConditionValidationRule6)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(36, 130)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "First Name:"
        '
        'TxtFirstName
        '
        Me.TxtFirstName.Location = New System.Drawing.Point(167, 127)
        Me.TxtFirstName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFirstName.Name = "TxtFirstName"
        Me.TxtFirstName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFirstName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFirstName.Size = New System.Drawing.Size(150, 22)
        Me.TxtFirstName.TabIndex = 12
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtFirstName, ConditionValidationRule7)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(36, 102)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Re-type Password:"
        '
        'TxtUserID
        '
        Me.TxtUserID.Location = New System.Drawing.Point(167, 43)
        Me.TxtUserID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtUserID.Name = "TxtUserID"
        Me.TxtUserID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtUserID.Properties.Appearance.Options.UseBackColor = True
        Me.TxtUserID.Size = New System.Drawing.Size(150, 22)
        Me.TxtUserID.TabIndex = 8
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtUserID, ConditionValidationRule8)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(36, 46)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(47, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "User ID:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(36, 74)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(60, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Password:"
        '
        'TxtPassword1
        '
        Me.TxtPassword1.Location = New System.Drawing.Point(167, 71)
        Me.TxtPassword1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPassword1.Name = "TxtPassword1"
        Me.TxtPassword1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPassword1.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPassword1.Properties.UseSystemPasswordChar = True
        Me.TxtPassword1.Size = New System.Drawing.Size(100, 22)
        Me.TxtPassword1.TabIndex = 9
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtPassword1, ConditionValidationRule9)
        CompareAgainstControlValidationRule1.CaseSensitive = True
        CompareAgainstControlValidationRule1.CompareControlOperator = DevExpress.XtraEditors.DXErrorProvider.CompareControlOperator.Equals
        CompareAgainstControlValidationRule1.Control = Me.TxtPassword2
        CompareAgainstControlValidationRule1.ErrorText = "Not Math"
        Me.dvpPassword.SetValidationRule(Me.TxtPassword1, CompareAgainstControlValidationRule1)
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(510, 14)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "Save"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(657, 80)
        Me.PcHeader.TabIndex = 12
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(76, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "User CALSAVO"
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
        'dvpPassword
        '
        Me.dvpPassword.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnResetPassword)
        Me.PanelControl1.Controls.Add(Me.BtnSave)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 587)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(653, 65)
        Me.PanelControl1.TabIndex = 72
        '
        'FormCALSAVOUserManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 734)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormCALSAVOUserManagement.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOUserManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Management"
        CType(Me.TxtPassword2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkResetPass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDormant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSuspend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPasswordExpiry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkRole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLocked.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtJobTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtLastName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFirstName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPassword1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPassword1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPassword2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dvpPassword As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtJobTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtLastName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFirstName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkRole As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLocked As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents chkDormant As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblDormant As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSuspend As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSuspend As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPasswordExpiry As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblPasswordExpiry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkResetPass As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblResetPassOnNextLogin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLastLogin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLastLogin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLpc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLpc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtWpc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWpc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnResetPassword As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
