<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOCompany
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
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.CmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.TxtCompanyCode = New DevExpress.XtraEditors.TextEdit()
        Me.TxtRegNo = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCompanyID = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCompName = New DevExpress.XtraEditors.TextEdit()
        Me.TxtBizType = New DevExpress.XtraEditors.TextEdit()
        Me.btnCompanyLogo = New DevExpress.XtraEditors.ButtonEdit()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.TxtFax = New DevExpress.XtraEditors.TextEdit()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.TxtWebsite = New DevExpress.XtraEditors.TextEdit()
        Me.TxtPostCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.LblFax = New DevExpress.XtraEditors.LabelControl()
        Me.LblTel = New DevExpress.XtraEditors.LabelControl()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblWebsite = New DevExpress.XtraEditors.LabelControl()
        Me.LblRegisterNo = New DevExpress.XtraEditors.LabelControl()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.picCompanyLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.TxtState = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCompanyCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRegNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCompanyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCompName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtBizType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPostCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.picCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'CmbCountry
        '
        Me.CmbCountry.Location = New System.Drawing.Point(189, 192)
        Me.CmbCountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCountry.Properties.DropDownRows = 8
        Me.CmbCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCountry.Properties.HotTrackItems = False
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Properties.PopupWidth = 408
        Me.CmbCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountry.Size = New System.Drawing.Size(134, 22)
        Me.CmbCountry.TabIndex = 6
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCountry, ConditionValidationRule1)
        '
        'TxtCompanyCode
        '
        Me.TxtCompanyCode.Location = New System.Drawing.Point(189, 72)
        Me.TxtCompanyCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCompanyCode.Name = "TxtCompanyCode"
        Me.TxtCompanyCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCompanyCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCompanyCode.Properties.MaxLength = 15
        Me.TxtCompanyCode.Size = New System.Drawing.Size(175, 22)
        Me.TxtCompanyCode.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCompanyCode, ConditionValidationRule2)
        '
        'TxtRegNo
        '
        Me.TxtRegNo.Location = New System.Drawing.Point(189, 132)
        Me.TxtRegNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtRegNo.Name = "TxtRegNo"
        Me.TxtRegNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtRegNo.Properties.Appearance.Options.UseBackColor = True
        Me.TxtRegNo.Properties.MaxLength = 50
        Me.TxtRegNo.Size = New System.Drawing.Size(175, 22)
        Me.TxtRegNo.TabIndex = 4
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtRegNo, ConditionValidationRule3)
        '
        'TxtCompanyID
        '
        Me.TxtCompanyID.Location = New System.Drawing.Point(189, 42)
        Me.TxtCompanyID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCompanyID.Name = "TxtCompanyID"
        Me.TxtCompanyID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCompanyID.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCompanyID.Properties.MaxLength = 5
        Me.TxtCompanyID.Size = New System.Drawing.Size(175, 22)
        Me.TxtCompanyID.TabIndex = 1
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCompanyID, ConditionValidationRule4)
        '
        'TxtCompName
        '
        Me.TxtCompName.Location = New System.Drawing.Point(189, 102)
        Me.TxtCompName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCompName.Name = "TxtCompName"
        Me.TxtCompName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCompName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCompName.Properties.MaxLength = 50
        Me.TxtCompName.Size = New System.Drawing.Size(175, 22)
        Me.TxtCompName.TabIndex = 3
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCompName, ConditionValidationRule5)
        '
        'TxtBizType
        '
        Me.TxtBizType.Location = New System.Drawing.Point(189, 162)
        Me.TxtBizType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtBizType.Name = "TxtBizType"
        Me.TxtBizType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtBizType.Properties.Appearance.Options.UseBackColor = True
        Me.TxtBizType.Properties.MaxLength = 1
        Me.TxtBizType.Size = New System.Drawing.Size(175, 22)
        Me.TxtBizType.TabIndex = 5
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtBizType, ConditionValidationRule6)
        '
        'btnCompanyLogo
        '
        Me.btnCompanyLogo.Location = New System.Drawing.Point(189, 462)
        Me.btnCompanyLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCompanyLogo.Name = "btnCompanyLogo"
        Me.btnCompanyLogo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnCompanyLogo.Properties.Appearance.Options.UseBackColor = True
        Me.btnCompanyLogo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnCompanyLogo.Properties.ReadOnly = True
        Me.btnCompanyLogo.Size = New System.Drawing.Size(400, 22)
        Me.btnCompanyLogo.TabIndex = 15
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.btnCompanyLogo, ConditionValidationRule7)
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(189, 372)
        Me.TxtEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEmail.Properties.MaxLength = 60
        Me.TxtEmail.Size = New System.Drawing.Size(175, 22)
        Me.TxtEmail.TabIndex = 12
        '
        'TxtFax
        '
        Me.TxtFax.Location = New System.Drawing.Point(189, 342)
        Me.TxtFax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtFax.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFax.Properties.MaxLength = 25
        Me.TxtFax.Size = New System.Drawing.Size(150, 22)
        Me.TxtFax.TabIndex = 11
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(189, 312)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTel.Properties.MaxLength = 25
        Me.TxtTel.Size = New System.Drawing.Size(150, 22)
        Me.TxtTel.TabIndex = 10
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(189, 282)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAddress.Properties.MaxLength = 150
        Me.TxtAddress.Size = New System.Drawing.Size(400, 22)
        Me.TxtAddress.TabIndex = 9
        '
        'TxtWebsite
        '
        Me.TxtWebsite.Location = New System.Drawing.Point(189, 402)
        Me.TxtWebsite.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtWebsite.Name = "TxtWebsite"
        Me.TxtWebsite.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtWebsite.Properties.Appearance.Options.UseBackColor = True
        Me.TxtWebsite.Properties.MaxLength = 60
        Me.TxtWebsite.Size = New System.Drawing.Size(175, 22)
        Me.TxtWebsite.TabIndex = 13
        '
        'TxtPostCode
        '
        Me.TxtPostCode.Location = New System.Drawing.Point(189, 432)
        Me.TxtPostCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPostCode.Name = "TxtPostCode"
        Me.TxtPostCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtPostCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPostCode.Properties.MaxLength = 5
        Me.TxtPostCode.Size = New System.Drawing.Size(150, 22)
        Me.TxtPostCode.TabIndex = 14
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(66, 465)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl4.TabIndex = 28
        Me.LabelControl4.Text = "Company Logo:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(66, 195)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Country:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(66, 75)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Company Code:"
        '
        'LblEmail
        '
        Me.LblEmail.Location = New System.Drawing.Point(66, 375)
        Me.LblEmail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(36, 16)
        Me.LblEmail.TabIndex = 22
        Me.LblEmail.Text = "Email:"
        '
        'LblFax
        '
        Me.LblFax.Location = New System.Drawing.Point(66, 345)
        Me.LblFax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(25, 16)
        Me.LblFax.TabIndex = 20
        Me.LblFax.Text = "Fax:"
        '
        'LblTel
        '
        Me.LblTel.Location = New System.Drawing.Point(66, 315)
        Me.LblTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(23, 16)
        Me.LblTel.TabIndex = 18
        Me.LblTel.Text = "Tel:"
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(66, 285)
        Me.LblAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(51, 16)
        Me.LblAddress.TabIndex = 16
        Me.LblAddress.Text = "Address:"
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(120, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Company CALSAVO"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(671, 80)
        Me.PcHeader.TabIndex = 10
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
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(66, 435)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Post Code:"
        '
        'LblWebsite
        '
        Me.LblWebsite.Location = New System.Drawing.Point(66, 405)
        Me.LblWebsite.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblWebsite.Name = "LblWebsite"
        Me.LblWebsite.Size = New System.Drawing.Size(51, 16)
        Me.LblWebsite.TabIndex = 12
        Me.LblWebsite.Text = "Website:"
        '
        'LblRegisterNo
        '
        Me.LblRegisterNo.Location = New System.Drawing.Point(66, 135)
        Me.LblRegisterNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblRegisterNo.Name = "LblRegisterNo"
        Me.LblRegisterNo.Size = New System.Drawing.Size(79, 16)
        Me.LblRegisterNo.TabIndex = 10
        Me.LblRegisterNo.Text = "Register No. :"
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(66, 45)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(74, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Company ID:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(66, 105)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(95, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Company Name:"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(491, 512)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        Me.BtnSave.TabIndex = 13
        Me.BtnSave.Text = "Save"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnCompanyLogo)
        Me.GroupControl1.Controls.Add(Me.picCompanyLogo)
        Me.GroupControl1.Controls.Add(Me.TxtState)
        Me.GroupControl1.Controls.Add(Me.TxtCity)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.TxtBizType)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.CmbCountry)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.TxtCompanyCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TxtEmail)
        Me.GroupControl1.Controls.Add(Me.LblEmail)
        Me.GroupControl1.Controls.Add(Me.LblFax)
        Me.GroupControl1.Controls.Add(Me.TxtFax)
        Me.GroupControl1.Controls.Add(Me.LblTel)
        Me.GroupControl1.Controls.Add(Me.TxtTel)
        Me.GroupControl1.Controls.Add(Me.LblAddress)
        Me.GroupControl1.Controls.Add(Me.TxtAddress)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TxtPostCode)
        Me.GroupControl1.Controls.Add(Me.LblWebsite)
        Me.GroupControl1.Controls.Add(Me.TxtWebsite)
        Me.GroupControl1.Controls.Add(Me.LblRegisterNo)
        Me.GroupControl1.Controls.Add(Me.TxtRegNo)
        Me.GroupControl1.Controls.Add(Me.TxtCompanyID)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtCompName)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(671, 583)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Company Details"
        '
        'picCompanyLogo
        '
        Me.picCompanyLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.picCompanyLogo.Location = New System.Drawing.Point(428, 42)
        Me.picCompanyLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picCompanyLogo.Name = "picCompanyLogo"
        Me.picCompanyLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picCompanyLogo.Size = New System.Drawing.Size(173, 79)
        Me.picCompanyLogo.TabIndex = 36
        '
        'TxtState
        '
        Me.TxtState.Location = New System.Drawing.Point(189, 222)
        Me.TxtState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtState.Name = "TxtState"
        Me.TxtState.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtState.Properties.Appearance.Options.UseBackColor = True
        Me.TxtState.Properties.MaxLength = 25
        Me.TxtState.Size = New System.Drawing.Size(134, 22)
        Me.TxtState.TabIndex = 7
        '
        'TxtCity
        '
        Me.TxtCity.Location = New System.Drawing.Point(189, 252)
        Me.TxtCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCity.Name = "TxtCity"
        Me.TxtCity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtCity.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCity.Properties.MaxLength = 25
        Me.TxtCity.Size = New System.Drawing.Size(134, 22)
        Me.TxtCity.TabIndex = 8
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(66, 255)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(26, 16)
        Me.LabelControl7.TabIndex = 33
        Me.LabelControl7.Text = "City:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(66, 225)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "State:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(66, 165)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Business Type :"
        '
        'FormCALSAVOCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 663)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.IconOptions.Image = My.Resources.Resources.Fendaren_UnitReg
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOCompany"
        Me.Text = "Company CALSAVO"
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCompanyCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRegNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCompanyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCompName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtBizType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPostCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.picCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents CmbCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents TxtCompanyCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtWebsite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtRegNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtCompanyID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtCompName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtPostCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblFax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblTel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblWebsite As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRegisterNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtBizType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents picCompanyLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TxtState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCompanyLogo As DevExpress.XtraEditors.ButtonEdit
End Class
