Partial Class FormCALSAVOAgent
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAgentName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentCom As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFMUTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBankAccount As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbUpline As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRecruiter As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtIC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtRenewDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtRegDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkTrailerFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgentType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtGSTNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtGSTRegDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcBaseRateOvr As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMailAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSecEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSecMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSecTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSecIC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSecDesignation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSecConPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDesignation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtConPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmbBankAccount1 As FendarenControls.FendarenLookUpEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAgentName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCom = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentType = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSubAgentType = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgencyCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCompanyID = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtRenewDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFMUTM = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtIncorNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRecruiter = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbUpline = New FendarenControls.FendarenLookUpEdit()
        Me.chkUpAgtCode = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkTrailerFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBankAccount = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBankAccount1 = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtGSTNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.DtGSTRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.calcBaseRateOvr = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCrSettLag = New DevExpress.XtraEditors.TextEdit()
        Me.cmbCrSettType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFXSource = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtConPerson = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtIC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMailAddress = New DevExpress.XtraEditors.TextEdit()
        Me.ChkMailAddress = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecConPerson = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecDesignation = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecIC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecTel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecMobile = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSecEmail = New DevExpress.XtraEditors.TextEdit()
        Me.PcHeader.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(990, 50)
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LblTitle.Location = New System.Drawing.Point(60, 14)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Text = "Agent CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.Location = New System.Drawing.Point(8, 5)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(40, 40)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(10, 13)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Text = "Agent Code:"
        Me.LblCode.Size = New System.Drawing.Size(130, 20)
        Me.LblCode.TabIndex = 0
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(150, 10)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(200, 20)
        Me.TxtCode.TabIndex = 1
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(10, 41)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Text = "Agent Name:"
        Me.LblDesc.Size = New System.Drawing.Size(130, 20)
        Me.LblDesc.TabIndex = 2
        '
        'TxtAgentName
        '
        Me.TxtAgentName.Location = New System.Drawing.Point(150, 38)
        Me.TxtAgentName.Name = "TxtAgentName"
        Me.TxtAgentName.Size = New System.Drawing.Size(200, 20)
        Me.TxtAgentName.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 69)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Agent Comm. Category:"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl2.TabIndex = 4
        '
        'CmbAgentCom
        '
        Me.CmbAgentCom.Location = New System.Drawing.Point(150, 66)
        Me.CmbAgentCom.Name = "CmbAgentCom"
        Me.CmbAgentCom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbAgentCom.Properties.NullText = ""
        Me.CmbAgentCom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCom.Size = New System.Drawing.Size(200, 20)
        Me.CmbAgentCom.TabIndex = 5
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(10, 97)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Text = "Agent Type:"
        Me.LabelControl18.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl18.TabIndex = 6
        '
        'cmbAgentType
        '
        Me.cmbAgentType.Location = New System.Drawing.Point(150, 94)
        Me.cmbAgentType.Name = "cmbAgentType"
        Me.cmbAgentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbAgentType.Properties.NullText = ""
        Me.cmbAgentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentType.Size = New System.Drawing.Size(200, 20)
        Me.cmbAgentType.TabIndex = 7
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(10, 125)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Text = "Sub Agent Type:"
        Me.LabelControl34.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl34.TabIndex = 8
        '
        'cmbSubAgentType
        '
        Me.cmbSubAgentType.Location = New System.Drawing.Point(150, 122)
        Me.cmbSubAgentType.Name = "cmbSubAgentType"
        Me.cmbSubAgentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbSubAgentType.Properties.NullText = ""
        Me.cmbSubAgentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbSubAgentType.Size = New System.Drawing.Size(200, 20)
        Me.cmbSubAgentType.TabIndex = 9
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(10, 153)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Text = "Agency Code:"
        Me.LabelControl32.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl32.TabIndex = 10
        '
        'CmbAgencyCode
        '
        Me.CmbAgencyCode.Location = New System.Drawing.Point(150, 150)
        Me.CmbAgencyCode.Name = "CmbAgencyCode"
        Me.CmbAgencyCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbAgencyCode.Properties.NullText = ""
        Me.CmbAgencyCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgencyCode.Size = New System.Drawing.Size(200, 20)
        Me.CmbAgencyCode.TabIndex = 11
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(10, 181)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Text = "Company ID:"
        Me.LabelControl35.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl35.TabIndex = 12
        '
        'CmbCompanyID
        '
        Me.CmbCompanyID.Location = New System.Drawing.Point(150, 178)
        Me.CmbCompanyID.Name = "CmbCompanyID"
        Me.CmbCompanyID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbCompanyID.Properties.NullText = ""
        Me.CmbCompanyID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCompanyID.Size = New System.Drawing.Size(200, 20)
        Me.CmbCompanyID.TabIndex = 13
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(10, 209)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "FIMM Reg. Date:"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl3.TabIndex = 14
        '
        'dtRegDate
        '
        Me.dtRegDate.Location = New System.Drawing.Point(150, 206)
        Me.dtRegDate.Name = "dtRegDate"
        Me.dtRegDate.Size = New System.Drawing.Size(200, 20)
        Me.dtRegDate.TabIndex = 15
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 237)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "FIMM Renewal Date:"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl4.TabIndex = 16
        '
        'dtRenewDate
        '
        Me.dtRenewDate.Location = New System.Drawing.Point(150, 234)
        Me.dtRenewDate.Name = "dtRenewDate"
        Me.dtRenewDate.Size = New System.Drawing.Size(200, 20)
        Me.dtRenewDate.TabIndex = 17
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(10, 265)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Text = "FMUTM:"
        Me.LabelControl16.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl16.TabIndex = 18
        '
        'TxtFMUTM
        '
        Me.TxtFMUTM.Location = New System.Drawing.Point(150, 262)
        Me.TxtFMUTM.Name = "TxtFMUTM"
        Me.TxtFMUTM.Size = New System.Drawing.Size(200, 20)
        Me.TxtFMUTM.TabIndex = 19
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(10, 293)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Start Date:"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl5.TabIndex = 20
        '
        'dtStartDate
        '
        Me.dtStartDate.Location = New System.Drawing.Point(150, 290)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(200, 20)
        Me.dtStartDate.TabIndex = 21
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(10, 321)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Status:"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl6.TabIndex = 22
        '
        'CmbStatus
        '
        Me.CmbStatus.Location = New System.Drawing.Point(150, 318)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.Size = New System.Drawing.Size(200, 20)
        Me.CmbStatus.TabIndex = 23
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(10, 349)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Text = "Incorporation No:"
        Me.LabelControl33.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl33.TabIndex = 24
        '
        'TxtIncorNo
        '
        Me.TxtIncorNo.Location = New System.Drawing.Point(150, 346)
        Me.TxtIncorNo.Name = "TxtIncorNo"
        Me.TxtIncorNo.Size = New System.Drawing.Size(200, 20)
        Me.TxtIncorNo.TabIndex = 25
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(10, 377)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Recruiter:"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl12.TabIndex = 26
        '
        'CmbRecruiter
        '
        Me.CmbRecruiter.Location = New System.Drawing.Point(150, 374)
        Me.CmbRecruiter.Name = "CmbRecruiter"
        Me.CmbRecruiter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbRecruiter.Properties.NullText = ""
        Me.CmbRecruiter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbRecruiter.Size = New System.Drawing.Size(200, 20)
        Me.CmbRecruiter.TabIndex = 27
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(10, 405)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Text = "Upline:"
        Me.LabelControl14.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl14.TabIndex = 28
        '
        'CmbUpline
        '
        Me.CmbUpline.Location = New System.Drawing.Point(150, 402)
        Me.CmbUpline.Name = "CmbUpline"
        Me.CmbUpline.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbUpline.Properties.NullText = ""
        Me.CmbUpline.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbUpline.Size = New System.Drawing.Size(200, 20)
        Me.CmbUpline.TabIndex = 29
        '
        'chkUpAgtCode
        '
        Me.chkUpAgtCode.Location = New System.Drawing.Point(360, 402)
        Me.chkUpAgtCode.Name = "chkUpAgtCode"
        Me.chkUpAgtCode.Properties.Caption = "Agent Code"
        Me.chkUpAgtCode.Size = New System.Drawing.Size(120, 20)
        Me.chkUpAgtCode.TabIndex = 30
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(10, 433)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Rank:"
        Me.LabelControl13.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl13.TabIndex = 31
        '
        'CmbRank
        '
        Me.CmbRank.Location = New System.Drawing.Point(150, 430)
        Me.CmbRank.Name = "CmbRank"
        Me.CmbRank.Size = New System.Drawing.Size(200, 20)
        Me.CmbRank.TabIndex = 32
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(10, 461)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "Trailer Flag:"
        Me.LabelControl17.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl17.TabIndex = 33
        '
        'ChkTrailerFlag
        '
        Me.ChkTrailerFlag.Location = New System.Drawing.Point(150, 458)
        Me.ChkTrailerFlag.Name = "ChkTrailerFlag"
        Me.ChkTrailerFlag.Properties.Caption = ""
        Me.ChkTrailerFlag.Size = New System.Drawing.Size(200, 20)
        Me.ChkTrailerFlag.TabIndex = 34
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(10, 489)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Text = "Bank Account 1:"
        Me.LabelControl15.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl15.TabIndex = 35
        '
        'CmbBankAccount
        '
        Me.CmbBankAccount.Location = New System.Drawing.Point(150, 486)
        Me.CmbBankAccount.Name = "CmbBankAccount"
        Me.CmbBankAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBankAccount.Properties.NullText = ""
        Me.CmbBankAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount.Size = New System.Drawing.Size(200, 20)
        Me.CmbBankAccount.TabIndex = 36
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 517)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Bank Account 2:"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl1.TabIndex = 37
        '
        'CmbBankAccount1
        '
        Me.CmbBankAccount1.Location = New System.Drawing.Point(150, 514)
        Me.CmbBankAccount1.Name = "CmbBankAccount1"
        Me.CmbBankAccount1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBankAccount1.Properties.NullText = ""
        Me.CmbBankAccount1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount1.Size = New System.Drawing.Size(200, 20)
        Me.CmbBankAccount1.TabIndex = 38
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(10, 545)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Text = "Tax Reg. No:"
        Me.LabelControl19.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl19.TabIndex = 39
        '
        'TxtGSTNumber
        '
        Me.TxtGSTNumber.Location = New System.Drawing.Point(150, 542)
        Me.TxtGSTNumber.Name = "TxtGSTNumber"
        Me.TxtGSTNumber.Size = New System.Drawing.Size(200, 20)
        Me.TxtGSTNumber.TabIndex = 40
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(10, 573)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Text = "Tax Reg. Date:"
        Me.LabelControl20.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl20.TabIndex = 41
        '
        'DtGSTRegDate
        '
        Me.DtGSTRegDate.Location = New System.Drawing.Point(150, 570)
        Me.DtGSTRegDate.Name = "DtGSTRegDate"
        Me.DtGSTRegDate.Size = New System.Drawing.Size(200, 20)
        Me.DtGSTRegDate.TabIndex = 42
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(10, 601)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Text = "Base Rate Override:"
        Me.LabelControl21.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl21.TabIndex = 43
        '
        'calcBaseRateOvr
        '
        Me.calcBaseRateOvr.Location = New System.Drawing.Point(150, 598)
        Me.calcBaseRateOvr.Name = "calcBaseRateOvr"
        Me.calcBaseRateOvr.Size = New System.Drawing.Size(200, 20)
        Me.calcBaseRateOvr.TabIndex = 44
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(10, 629)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Text = "Credit Settlement Lag:"
        Me.LabelControl36.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl36.TabIndex = 45
        '
        'TxtCrSettLag
        '
        Me.TxtCrSettLag.Location = New System.Drawing.Point(150, 626)
        Me.TxtCrSettLag.Name = "TxtCrSettLag"
        Me.TxtCrSettLag.Size = New System.Drawing.Size(200, 20)
        Me.TxtCrSettLag.TabIndex = 46
        '
        'cmbCrSettType
        '
        Me.cmbCrSettType.Location = New System.Drawing.Point(260, 626)
        Me.cmbCrSettType.Name = "cmbCrSettType"
        Me.cmbCrSettType.Size = New System.Drawing.Size(90, 20)
        Me.cmbCrSettType.TabIndex = 47
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(10, 657)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Text = "FX Source:"
        Me.LabelControl48.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl48.TabIndex = 48
        '
        'CmbFXSource
        '
        Me.CmbFXSource.Location = New System.Drawing.Point(150, 654)
        Me.CmbFXSource.Name = "CmbFXSource"
        Me.CmbFXSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbFXSource.Properties.NullText = ""
        Me.CmbFXSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFXSource.Size = New System.Drawing.Size(200, 20)
        Me.CmbFXSource.TabIndex = 49
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(500, 13)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Text = "Contact Person:"
        Me.LabelControl24.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl24.TabIndex = 50
        '
        'TxtConPerson
        '
        Me.TxtConPerson.Location = New System.Drawing.Point(640, 10)
        Me.TxtConPerson.Name = "TxtConPerson"
        Me.TxtConPerson.Size = New System.Drawing.Size(200, 20)
        Me.TxtConPerson.TabIndex = 51
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(500, 41)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Text = "Designation:"
        Me.LabelControl25.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl25.TabIndex = 52
        '
        'TxtDesignation
        '
        Me.TxtDesignation.Location = New System.Drawing.Point(640, 38)
        Me.TxtDesignation.Name = "TxtDesignation"
        Me.TxtDesignation.Size = New System.Drawing.Size(200, 20)
        Me.TxtDesignation.TabIndex = 53
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(500, 69)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "IC Number:"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl11.TabIndex = 54
        '
        'TxtIC
        '
        Me.TxtIC.Location = New System.Drawing.Point(640, 66)
        Me.TxtIC.Name = "TxtIC"
        Me.TxtIC.Size = New System.Drawing.Size(200, 20)
        Me.TxtIC.TabIndex = 55
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(500, 97)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Address:"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl7.TabIndex = 56
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(640, 94)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(200, 20)
        Me.TxtAddress.TabIndex = 57
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(500, 125)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Text = "Mailing Address:"
        Me.LabelControl23.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl23.TabIndex = 58
        '
        'TxtMailAddress
        '
        Me.TxtMailAddress.Location = New System.Drawing.Point(640, 122)
        Me.TxtMailAddress.Name = "TxtMailAddress"
        Me.TxtMailAddress.Size = New System.Drawing.Size(200, 20)
        Me.TxtMailAddress.TabIndex = 59
        '
        'ChkMailAddress
        '
        Me.ChkMailAddress.Location = New System.Drawing.Point(640, 150)
        Me.ChkMailAddress.Name = "ChkMailAddress"
        Me.ChkMailAddress.Properties.Caption = "Same as Address"
        Me.ChkMailAddress.Size = New System.Drawing.Size(200, 20)
        Me.ChkMailAddress.TabIndex = 60
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(500, 181)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Tel:"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl8.TabIndex = 61
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(640, 178)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(200, 20)
        Me.TxtTel.TabIndex = 62
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(500, 209)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Mobile:"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl9.TabIndex = 63
        '
        'TxtMobile
        '
        Me.TxtMobile.Location = New System.Drawing.Point(640, 206)
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.Size = New System.Drawing.Size(200, 20)
        Me.TxtMobile.TabIndex = 64
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(500, 237)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Email:"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl10.TabIndex = 65
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(640, 234)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(200, 20)
        Me.TxtEmail.TabIndex = 66
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(500, 265)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Text = "Second Contact"
        Me.LabelControl22.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl22.TabIndex = 67
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(500, 293)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Text = "Contact Person:"
        Me.LabelControl26.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl26.TabIndex = 68
        '
        'TxtSecConPerson
        '
        Me.TxtSecConPerson.Location = New System.Drawing.Point(640, 290)
        Me.TxtSecConPerson.Name = "TxtSecConPerson"
        Me.TxtSecConPerson.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecConPerson.TabIndex = 69
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(500, 321)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Text = "Designation:"
        Me.LabelControl27.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl27.TabIndex = 70
        '
        'TxtSecDesignation
        '
        Me.TxtSecDesignation.Location = New System.Drawing.Point(640, 318)
        Me.TxtSecDesignation.Name = "TxtSecDesignation"
        Me.TxtSecDesignation.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecDesignation.TabIndex = 71
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(500, 349)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Text = "IC Number:"
        Me.LabelControl28.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl28.TabIndex = 72
        '
        'TxtSecIC
        '
        Me.TxtSecIC.Location = New System.Drawing.Point(640, 346)
        Me.TxtSecIC.Name = "TxtSecIC"
        Me.TxtSecIC.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecIC.TabIndex = 73
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(500, 377)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Text = "Tel:"
        Me.LabelControl29.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl29.TabIndex = 74
        '
        'TxtSecTel
        '
        Me.TxtSecTel.Location = New System.Drawing.Point(640, 374)
        Me.TxtSecTel.Name = "TxtSecTel"
        Me.TxtSecTel.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecTel.TabIndex = 75
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(500, 405)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Text = "Mobile:"
        Me.LabelControl30.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl30.TabIndex = 76
        '
        'TxtSecMobile
        '
        Me.TxtSecMobile.Location = New System.Drawing.Point(640, 402)
        Me.TxtSecMobile.Name = "TxtSecMobile"
        Me.TxtSecMobile.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecMobile.TabIndex = 77
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(500, 433)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Text = "Email:"
        Me.LabelControl31.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl31.TabIndex = 78
        '
        'TxtSecEmail
        '
        Me.TxtSecEmail.Location = New System.Drawing.Point(640, 430)
        Me.TxtSecEmail.Name = "TxtSecEmail"
        Me.TxtSecEmail.Size = New System.Drawing.Size(200, 20)
        Me.TxtSecEmail.TabIndex = 79
        '
        'CmbStatus, CmbRank, cmbCrSettType
        '
        Me.CmbStatus.Properties.Items.AddRange(New Object() {"A", "I", "T"})
        Me.CmbRank.Properties.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbCrSettType.Properties.Items.AddRange(New Object() {"Business Day", "Calendar Day"})
        Me.TxtCrSettLag.Size = New System.Drawing.Size(100, 20)
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule1)
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAgentName, ConditionValidationRule2)
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(860, 692)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 28)
        Me.BtnSave.Text = "Save"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblCode, Me.TxtCode, Me.LblDesc, Me.TxtAgentName, Me.LabelControl2, Me.CmbAgentCom, Me.LabelControl18, Me.cmbAgentType, Me.LabelControl34, Me.cmbSubAgentType, Me.LabelControl32, Me.CmbAgencyCode, Me.LabelControl35, Me.CmbCompanyID, Me.LabelControl3, Me.dtRegDate, Me.LabelControl4, Me.dtRenewDate, Me.LabelControl16, Me.TxtFMUTM, Me.LabelControl5, Me.dtStartDate, Me.LabelControl6, Me.CmbStatus, Me.LabelControl33, Me.TxtIncorNo, Me.LabelControl12, Me.CmbRecruiter, Me.LabelControl14, Me.CmbUpline, Me.chkUpAgtCode, Me.LabelControl13, Me.CmbRank, Me.LabelControl17, Me.ChkTrailerFlag, Me.LabelControl15, Me.CmbBankAccount, Me.LabelControl1, Me.CmbBankAccount1, Me.LabelControl19, Me.TxtGSTNumber, Me.LabelControl20, Me.DtGSTRegDate, Me.LabelControl21, Me.calcBaseRateOvr, Me.LabelControl36, Me.TxtCrSettLag, Me.cmbCrSettType, Me.LabelControl48, Me.CmbFXSource, Me.LabelControl24, Me.TxtConPerson, Me.LabelControl25, Me.TxtDesignation, Me.LabelControl11, Me.TxtIC, Me.LabelControl7, Me.TxtAddress, Me.LabelControl23, Me.TxtMailAddress, Me.ChkMailAddress, Me.LabelControl8, Me.TxtTel, Me.LabelControl9, Me.TxtMobile, Me.LabelControl10, Me.TxtEmail, Me.LabelControl22, Me.LabelControl26, Me.TxtSecConPerson, Me.LabelControl27, Me.TxtSecDesignation, Me.LabelControl28, Me.TxtSecIC, Me.LabelControl29, Me.TxtSecTel, Me.LabelControl30, Me.TxtSecMobile, Me.LabelControl31, Me.TxtSecEmail, Me.BtnSave})
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        '
        'FormCALSAVOAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 792)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.Name = "FormCALSAVOAgent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Agent CALSAVO"
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
