Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOBankAccount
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
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOBankAccount))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.LblMobile = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.LblTel = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtContact2 = New DevExpress.XtraEditors.TextEdit()
        Me.LblContact1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtContact1 = New DevExpress.XtraEditors.TextEdit()
        Me.LblBranch = New DevExpress.XtraEditors.LabelControl()
        Me.TxtBranch = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtBankName = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TxtBankAccName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCurrencyCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSwiftBIC = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtContact2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtContact1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtBranch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtBankAccName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCurrencyCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSwiftBIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TxtSwiftBIC)
        Me.GroupControl1.Controls.Add(Me.CmbCurrencyCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.TxtBankAccName)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TxtEmail)
        Me.GroupControl1.Controls.Add(Me.LblEmail)
        Me.GroupControl1.Controls.Add(Me.LblMobile)
        Me.GroupControl1.Controls.Add(Me.TxtMobile)
        Me.GroupControl1.Controls.Add(Me.LblTel)
        Me.GroupControl1.Controls.Add(Me.TxtTel)
        Me.GroupControl1.Controls.Add(Me.LblAddress)
        Me.GroupControl1.Controls.Add(Me.TxtAddress)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TxtContact2)
        Me.GroupControl1.Controls.Add(Me.LblContact1)
        Me.GroupControl1.Controls.Add(Me.TxtContact1)
        Me.GroupControl1.Controls.Add(Me.LblBranch)
        Me.GroupControl1.Controls.Add(Me.TxtBranch)
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtBankName)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 65)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(539, 392)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Bank Account Details"
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(162, 298)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmail.Properties.MaxLength = 128
        Me.TxtEmail.Size = New System.Drawing.Size(171, 20)
        Me.TxtEmail.TabIndex = 12
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtEmail, ConditionValidationRule1)
        '
        'LblEmail
        '
        Me.LblEmail.Location = New System.Drawing.Point(57, 301)
        Me.LblEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(28, 13)
        Me.LblEmail.TabIndex = 22
        Me.LblEmail.Text = "Email:"
        '
        'LblMobile
        '
        Me.LblMobile.Location = New System.Drawing.Point(57, 277)
        Me.LblMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMobile.Name = "LblMobile"
        Me.LblMobile.Size = New System.Drawing.Size(34, 13)
        Me.LblMobile.TabIndex = 20
        Me.LblMobile.Text = "Mobile:"
        '
        'TxtMobile
        '
        Me.TxtMobile.Location = New System.Drawing.Point(162, 274)
        Me.TxtMobile.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtMobile.Properties.Appearance.Options.UseBackColor = True
        Me.TxtMobile.Properties.MaxLength = 32
        Me.TxtMobile.Size = New System.Drawing.Size(129, 20)
        Me.TxtMobile.TabIndex = 11
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtMobile, ConditionValidationRule2)
        '
        'LblTel
        '
        Me.LblTel.Location = New System.Drawing.Point(57, 253)
        Me.LblTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(18, 13)
        Me.LblTel.TabIndex = 18
        Me.LblTel.Text = "Tel:"
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(162, 250)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTel.Properties.MaxLength = 32
        Me.TxtTel.Size = New System.Drawing.Size(129, 20)
        Me.TxtTel.TabIndex = 10
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtTel, ConditionValidationRule3)
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(57, 229)
        Me.LblAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(43, 13)
        Me.LblAddress.TabIndex = 16
        Me.LblAddress.Text = "Address:"
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(162, 226)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAddress.Properties.MaxLength = 150
        Me.TxtAddress.Size = New System.Drawing.Size(343, 20)
        Me.TxtAddress.TabIndex = 9
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAddress, ConditionValidationRule4)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(57, 205)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Contact Person 2:"
        '
        'TxtContact2
        '
        Me.TxtContact2.Location = New System.Drawing.Point(162, 202)
        Me.TxtContact2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtContact2.Name = "TxtContact2"
        Me.TxtContact2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtContact2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtContact2.Properties.MaxLength = 20
        Me.TxtContact2.Size = New System.Drawing.Size(150, 20)
        Me.TxtContact2.TabIndex = 8
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtContact2, ConditionValidationRule5)
        '
        'LblContact1
        '
        Me.LblContact1.Location = New System.Drawing.Point(57, 181)
        Me.LblContact1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblContact1.Name = "LblContact1"
        Me.LblContact1.Size = New System.Drawing.Size(87, 13)
        Me.LblContact1.TabIndex = 12
        Me.LblContact1.Text = "Contact Person 1:"
        '
        'TxtContact1
        '
        Me.TxtContact1.Location = New System.Drawing.Point(162, 178)
        Me.TxtContact1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtContact1.Name = "TxtContact1"
        Me.TxtContact1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtContact1.Properties.Appearance.Options.UseBackColor = True
        Me.TxtContact1.Properties.MaxLength = 20
        Me.TxtContact1.Size = New System.Drawing.Size(150, 20)
        Me.TxtContact1.TabIndex = 7
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtContact1, ConditionValidationRule6)
        '
        'LblBranch
        '
        Me.LblBranch.Location = New System.Drawing.Point(57, 109)
        Me.LblBranch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblBranch.Name = "LblBranch"
        Me.LblBranch.Size = New System.Drawing.Size(37, 13)
        Me.LblBranch.TabIndex = 10
        Me.LblBranch.Text = "Branch:"
        '
        'TxtBranch
        '
        Me.TxtBranch.Location = New System.Drawing.Point(162, 106)
        Me.TxtBranch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtBranch.Name = "TxtBranch"
        Me.TxtBranch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtBranch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtBranch.Properties.MaxLength = 50
        Me.TxtBranch.Size = New System.Drawing.Size(150, 20)
        Me.TxtBranch.TabIndex = 4
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtBranch, ConditionValidationRule7)
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(162, 34)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 20
        Me.TxtCode.Size = New System.Drawing.Size(150, 20)
        Me.TxtCode.TabIndex = 1
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule8)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(57, 37)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(69, 13)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Bank Account:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(57, 85)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(57, 13)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Bank Name:"
        '
        'TxtBankName
        '
        Me.TxtBankName.Location = New System.Drawing.Point(162, 82)
        Me.TxtBankName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtBankName.Name = "TxtBankName"
        Me.TxtBankName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtBankName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtBankName.Properties.MaxLength = 50
        Me.TxtBankName.Size = New System.Drawing.Size(257, 20)
        Me.TxtBankName.TabIndex = 3
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtBankName, ConditionValidationRule9)
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(413, 343)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 13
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
        Me.PcHeader.Size = New System.Drawing.Size(539, 65)
        Me.PcHeader.TabIndex = 8
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(123, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Bank Account CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(31, 2)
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
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'TxtBankAccName
        '
        Me.TxtBankAccName.Location = New System.Drawing.Point(162, 58)
        Me.TxtBankAccName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtBankAccName.Name = "TxtBankAccName"
        Me.TxtBankAccName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtBankAccName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtBankAccName.Properties.MaxLength = 150
        Me.TxtBankAccName.Size = New System.Drawing.Size(257, 20)
        Me.TxtBankAccName.TabIndex = 2
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtBankAccName, ConditionValidationRule10)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(57, 61)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Bank Acc. Name:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(57, 133)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Currency Code:"
        '
        'CmbCurrencyCode
        '
        Me.CmbCurrencyCode.Location = New System.Drawing.Point(162, 130)
        Me.CmbCurrencyCode.Name = "CmbCurrencyCode"
        Me.CmbCurrencyCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCurrencyCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCurrencyCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCurrencyCode.Properties.DropDownRows = 8
        Me.CmbCurrencyCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCurrencyCode.Properties.HotTrackItems = False
        Me.CmbCurrencyCode.Properties.NullText = ""
        Me.CmbCurrencyCode.Properties.PopupWidth = 350
        Me.CmbCurrencyCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCurrencyCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCurrencyCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCurrencyCode.Size = New System.Drawing.Size(80, 20)
        Me.CmbCurrencyCode.TabIndex = 5
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCurrencyCode, ConditionValidationRule11)
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(57, 157)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl4.TabIndex = 28
        Me.LabelControl4.Text = "Swift BIC:"
        '
        'TxtSwiftBIC
        '
        Me.TxtSwiftBIC.Location = New System.Drawing.Point(162, 154)
        Me.TxtSwiftBIC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSwiftBIC.Name = "TxtSwiftBIC"
        Me.TxtSwiftBIC.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSwiftBIC.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSwiftBIC.Properties.MaxLength = 20
        Me.TxtSwiftBIC.Size = New System.Drawing.Size(150, 20)
        Me.TxtSwiftBIC.TabIndex = 6
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtSwiftBIC, ConditionValidationRule12)
        '
        'FormCALSAVOBankAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 457)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormCALSAVOBankAccount.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOBankAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bank Account CALSAVO"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtContact2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtContact1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBranch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBankAccName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCurrencyCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSwiftBIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBankName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblTel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtContact2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblContact1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtContact1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblBranch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBranch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtBankAccName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCurrencyCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSwiftBIC As DevExpress.XtraEditors.TextEdit
End Class
