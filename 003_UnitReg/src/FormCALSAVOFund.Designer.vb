Partial Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFundName = New DevExpress.XtraEditors.TextEdit()
        Me.LblFundName = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCompany = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCurrency = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtALTFund = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundCom = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundClass = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundType = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundStructure = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundUniverse = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFundTenure = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundManager = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundTrustee = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundCustodian = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundSubCustodian = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFeederManager = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFeederComm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFeederTrailerRate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBankAccount = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbBenchmark = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbUnitRounding = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDistributionPolicy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtInvestmentPolicy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMaxUnits = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMinFundSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMinIniAmt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMinAddAmt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMinAccBal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMinRedeemAmt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMinSwitchAmt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtMngFeeRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.calcPerfFeeRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.calcHurdleRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRedeemMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbUpfrontCalcMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPriceRounding = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSettlementLag = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMaxSettLag = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbMaxSettLagType = New FendarenControls.FendarenLookUpEdit()
        Me.CmbSwitchFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbSwitchGroup = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbIslamicFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbTrailerFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbEPFSchemeFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbEPFApproved = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.dtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.dtLaunchDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.dtMaturityDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinYearEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.dtIniOfferPeriod = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.dtEndofIOP = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundClearBasis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbUpFrontInCost = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbReInvWithCost = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFXSource = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCode
        '
        Me.LblCode.Location = New System.Drawing.Point(15, 33)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Text = "Fund Code:"
        Me.TxtCode.Location = New System.Drawing.Point(165, 30)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(200, 22)
        Me.TxtCode.TabIndex = 0
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 10
        Dim RuleTxtCode As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleTxtCode.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleTxtCode.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, RuleTxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        '
        'TxtFundName
        '
        Me.LblFundName.Location = New System.Drawing.Point(15, 59)
        Me.LblFundName.Name = "LblFundName"
        Me.LblFundName.Text = "Fund Name:"
        Me.TxtFundName.Location = New System.Drawing.Point(165, 56)
        Me.TxtFundName.Name = "TxtFundName"
        Me.TxtFundName.Size = New System.Drawing.Size(200, 22)
        Me.TxtFundName.TabIndex = 1
        Me.TxtFundName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFundName.Properties.Appearance.Options.UseBackColor = True
        Dim RuleTxtFundName As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleTxtFundName.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleTxtFundName.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtFundName, RuleTxtFundName)
        Me.GroupControl1.Controls.Add(Me.LblFundName)
        Me.GroupControl1.Controls.Add(Me.TxtFundName)
        '
        'CmbCompany
        '
        Me.LabelControl41.Location = New System.Drawing.Point(15, 85)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Text = "Company:"
        Me.CmbCompany.Location = New System.Drawing.Point(165, 82)
        Me.CmbCompany.Name = "CmbCompany"
        Me.CmbCompany.Size = New System.Drawing.Size(200, 22)
        Me.CmbCompany.TabIndex = 2
        Me.CmbCompany.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCompany.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbCompany.Properties.NullText = ""
        Dim RuleCmbCompany As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbCompany.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbCompany.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCompany, RuleCmbCompany)
        Me.GroupControl1.Controls.Add(Me.LabelControl41)
        Me.GroupControl1.Controls.Add(Me.CmbCompany)
        '
        'CmbCurrency
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 111)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Fund Currency:"
        Me.CmbCurrency.Location = New System.Drawing.Point(165, 108)
        Me.CmbCurrency.Name = "CmbCurrency"
        Me.CmbCurrency.Size = New System.Drawing.Size(200, 22)
        Me.CmbCurrency.TabIndex = 3
        Me.CmbCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbCurrency.Properties.NullText = ""
        Dim RuleCmbCurrency As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbCurrency.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbCurrency.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCurrency, RuleCmbCurrency)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.CmbCurrency)
        '
        'txtALTFund
        '
        Me.LabelControl37.Location = New System.Drawing.Point(15, 137)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Text = "Alt. Fund Code:"
        Me.txtALTFund.Location = New System.Drawing.Point(165, 134)
        Me.txtALTFund.Name = "txtALTFund"
        Me.txtALTFund.Size = New System.Drawing.Size(200, 22)
        Me.txtALTFund.TabIndex = 4
        Me.GroupControl1.Controls.Add(Me.LabelControl37)
        Me.GroupControl1.Controls.Add(Me.txtALTFund)
        '
        'CmbFundCom
        '
        Me.LabelControl2.Location = New System.Drawing.Point(15, 163)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Fund Comm. Category:"
        Me.CmbFundCom.Location = New System.Drawing.Point(165, 160)
        Me.CmbFundCom.Name = "CmbFundCom"
        Me.CmbFundCom.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundCom.TabIndex = 5
        Me.CmbFundCom.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCom.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundCom.Properties.NullText = ""
        Dim RuleCmbFundCom As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbFundCom.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbFundCom.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundCom, RuleCmbFundCom)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.CmbFundCom)
        '
        'CmbFundClass
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 189)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fund Class:"
        Me.CmbFundClass.Location = New System.Drawing.Point(165, 186)
        Me.CmbFundClass.Name = "CmbFundClass"
        Me.CmbFundClass.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundClass.TabIndex = 6
        Me.CmbFundClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundClass.Properties.NullText = ""
        Dim RuleCmbFundClass As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbFundClass.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbFundClass.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundClass, RuleCmbFundClass)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.CmbFundClass)
        '
        'CmbFundType
        '
        Me.LabelControl4.Location = New System.Drawing.Point(15, 215)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Fund Type:"
        Me.CmbFundType.Location = New System.Drawing.Point(165, 212)
        Me.CmbFundType.Name = "CmbFundType"
        Me.CmbFundType.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundType.TabIndex = 7
        Me.CmbFundType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundType.Properties.NullText = ""
        Dim RuleCmbFundType As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbFundType.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbFundType.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundType, RuleCmbFundType)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.CmbFundType)
        '
        'CmbFundStructure
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 241)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Fund Structure:"
        Me.CmbFundStructure.Location = New System.Drawing.Point(165, 238)
        Me.CmbFundStructure.Name = "CmbFundStructure"
        Me.CmbFundStructure.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundStructure.TabIndex = 8
        Me.CmbFundStructure.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundStructure.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundStructure.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundStructure.Properties.NullText = ""
        Dim RuleCmbFundStructure As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleCmbFundStructure.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleCmbFundStructure.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundStructure, RuleCmbFundStructure)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.CmbFundStructure)
        '
        'CmbFundUniverse
        '
        Me.LabelControl6.Location = New System.Drawing.Point(15, 267)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Fund Universe:"
        Me.CmbFundUniverse.Location = New System.Drawing.Point(165, 264)
        Me.CmbFundUniverse.Name = "CmbFundUniverse"
        Me.CmbFundUniverse.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundUniverse.TabIndex = 9
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.CmbFundUniverse)
        '
        'TxtFundTenure
        '
        Me.LabelControl7.Location = New System.Drawing.Point(15, 293)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Fund Tenure:"
        Me.TxtFundTenure.Location = New System.Drawing.Point(165, 290)
        Me.TxtFundTenure.Name = "TxtFundTenure"
        Me.TxtFundTenure.Size = New System.Drawing.Size(200, 22)
        Me.TxtFundTenure.TabIndex = 10
        Me.TxtFundTenure.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFundTenure.Properties.Appearance.Options.UseBackColor = True
        Dim RuleTxtFundTenure As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        RuleTxtFundTenure.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RuleTxtFundTenure.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtFundTenure, RuleTxtFundTenure)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.TxtFundTenure)
        '
        'CmbFundManager
        '
        Me.LabelControl8.Location = New System.Drawing.Point(15, 319)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Fund Manager:"
        Me.CmbFundManager.Location = New System.Drawing.Point(165, 316)
        Me.CmbFundManager.Name = "CmbFundManager"
        Me.CmbFundManager.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundManager.TabIndex = 11
        Me.CmbFundManager.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundManager.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.CmbFundManager)
        '
        'CmbFundTrustee
        '
        Me.LabelControl9.Location = New System.Drawing.Point(15, 345)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Trustee:"
        Me.CmbFundTrustee.Location = New System.Drawing.Point(165, 342)
        Me.CmbFundTrustee.Name = "CmbFundTrustee"
        Me.CmbFundTrustee.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundTrustee.TabIndex = 12
        Me.CmbFundTrustee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundTrustee.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.CmbFundTrustee)
        '
        'CmbFundCustodian
        '
        Me.LabelControl10.Location = New System.Drawing.Point(15, 371)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Custodian:"
        Me.CmbFundCustodian.Location = New System.Drawing.Point(165, 368)
        Me.CmbFundCustodian.Name = "CmbFundCustodian"
        Me.CmbFundCustodian.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundCustodian.TabIndex = 13
        Me.CmbFundCustodian.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundCustodian.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.CmbFundCustodian)
        '
        'CmbFundSubCustodian
        '
        Me.LabelControl11.Location = New System.Drawing.Point(15, 397)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "Sub Custodian:"
        Me.CmbFundSubCustodian.Location = New System.Drawing.Point(165, 394)
        Me.CmbFundSubCustodian.Name = "CmbFundSubCustodian"
        Me.CmbFundSubCustodian.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundSubCustodian.TabIndex = 14
        Me.CmbFundSubCustodian.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundSubCustodian.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.CmbFundSubCustodian)
        '
        'CmbFeederManager
        '
        Me.LabelControl12.Location = New System.Drawing.Point(15, 423)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "Feeder Manager:"
        Me.CmbFeederManager.Location = New System.Drawing.Point(165, 420)
        Me.CmbFeederManager.Name = "CmbFeederManager"
        Me.CmbFeederManager.Size = New System.Drawing.Size(200, 22)
        Me.CmbFeederManager.TabIndex = 15
        Me.CmbFeederManager.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFeederManager.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.CmbFeederManager)
        '
        'TxtFeederComm
        '
        Me.LabelControl13.Location = New System.Drawing.Point(15, 449)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Text = "Feeder Commission:"
        Me.TxtFeederComm.Location = New System.Drawing.Point(165, 446)
        Me.TxtFeederComm.Name = "TxtFeederComm"
        Me.TxtFeederComm.Size = New System.Drawing.Size(200, 22)
        Me.TxtFeederComm.TabIndex = 16
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.TxtFeederComm)
        '
        'TxtFeederTrailerRate
        '
        Me.LabelControl14.Location = New System.Drawing.Point(15, 475)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Text = "Feeder Trailer Rate:"
        Me.TxtFeederTrailerRate.Location = New System.Drawing.Point(165, 472)
        Me.TxtFeederTrailerRate.Name = "TxtFeederTrailerRate"
        Me.TxtFeederTrailerRate.Size = New System.Drawing.Size(200, 22)
        Me.TxtFeederTrailerRate.TabIndex = 17
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.TxtFeederTrailerRate)
        '
        'CmbBankAccount
        '
        Me.LabelControl15.Location = New System.Drawing.Point(15, 501)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Text = "Bank Account:"
        Me.CmbBankAccount.Location = New System.Drawing.Point(165, 498)
        Me.CmbBankAccount.Name = "CmbBankAccount"
        Me.CmbBankAccount.Size = New System.Drawing.Size(200, 22)
        Me.CmbBankAccount.TabIndex = 18
        Me.CmbBankAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBankAccount.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.CmbBankAccount)
        '
        'CmbBenchmark
        '
        Me.LabelControl18.Location = New System.Drawing.Point(415, 33)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Text = "Benchmark:"
        Me.CmbBenchmark.Location = New System.Drawing.Point(565, 30)
        Me.CmbBenchmark.Name = "CmbBenchmark"
        Me.CmbBenchmark.Size = New System.Drawing.Size(200, 22)
        Me.CmbBenchmark.TabIndex = 19
        Me.CmbBenchmark.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbBenchmark.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.CmbBenchmark)
        '
        'CmbStatus
        '
        Me.LabelControl17.Location = New System.Drawing.Point(415, 59)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Text = "Status:"
        Me.CmbStatus.Location = New System.Drawing.Point(565, 56)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.Size = New System.Drawing.Size(200, 22)
        Me.CmbStatus.TabIndex = 20
        Me.CmbStatus.Properties.Items.AddRange(New Object() {"Active", "Inactive"})
        Me.CmbStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.CmbStatus)
        '
        'CmbUnitRounding
        '
        Me.LabelControl25.Location = New System.Drawing.Point(415, 85)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Text = "Unit Rounding:"
        Me.CmbUnitRounding.Location = New System.Drawing.Point(565, 82)
        Me.CmbUnitRounding.Name = "CmbUnitRounding"
        Me.CmbUnitRounding.Size = New System.Drawing.Size(200, 22)
        Me.CmbUnitRounding.TabIndex = 21
        Me.CmbUnitRounding.Properties.Items.AddRange(New Object() {"2 Decimals", "4 Decimals"})
        Me.CmbUnitRounding.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.CmbUnitRounding)
        '
        'TxtDistributionPolicy
        '
        Me.LabelControl19.Location = New System.Drawing.Point(415, 111)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Text = "Distribution Policy:"
        Me.TxtDistributionPolicy.Location = New System.Drawing.Point(565, 108)
        Me.TxtDistributionPolicy.Name = "TxtDistributionPolicy"
        Me.TxtDistributionPolicy.Size = New System.Drawing.Size(200, 22)
        Me.TxtDistributionPolicy.TabIndex = 22
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.TxtDistributionPolicy)
        '
        'TxtInvestmentPolicy
        '
        Me.LabelControl20.Location = New System.Drawing.Point(415, 137)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Text = "Investment Policy:"
        Me.TxtInvestmentPolicy.Location = New System.Drawing.Point(565, 134)
        Me.TxtInvestmentPolicy.Name = "TxtInvestmentPolicy"
        Me.TxtInvestmentPolicy.Size = New System.Drawing.Size(200, 22)
        Me.TxtInvestmentPolicy.TabIndex = 23
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.TxtInvestmentPolicy)
        '
        'TxtMaxUnits
        '
        Me.LabelControl21.Location = New System.Drawing.Point(415, 163)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Text = "Max. Units:"
        Me.TxtMaxUnits.Location = New System.Drawing.Point(565, 160)
        Me.TxtMaxUnits.Name = "TxtMaxUnits"
        Me.TxtMaxUnits.Size = New System.Drawing.Size(200, 22)
        Me.TxtMaxUnits.TabIndex = 24
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.TxtMaxUnits)
        '
        'TxtMinFundSize
        '
        Me.LabelControl22.Location = New System.Drawing.Point(415, 189)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Text = "Min. Fund Size:"
        Me.TxtMinFundSize.Location = New System.Drawing.Point(565, 186)
        Me.TxtMinFundSize.Name = "TxtMinFundSize"
        Me.TxtMinFundSize.Size = New System.Drawing.Size(200, 22)
        Me.TxtMinFundSize.TabIndex = 25
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.TxtMinFundSize)
        '
        'TxtMinIniAmt
        '
        Me.LabelControl23.Location = New System.Drawing.Point(415, 215)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Text = "Min. Initial Amount:"
        Me.TxtMinIniAmt.Location = New System.Drawing.Point(565, 212)
        Me.TxtMinIniAmt.Name = "TxtMinIniAmt"
        Me.TxtMinIniAmt.Size = New System.Drawing.Size(200, 22)
        Me.TxtMinIniAmt.TabIndex = 26
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.TxtMinIniAmt)
        '
        'TxtMinAddAmt
        '
        Me.LabelControl38.Location = New System.Drawing.Point(415, 241)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Text = "Min. Additional Amount:"
        Me.TxtMinAddAmt.Location = New System.Drawing.Point(565, 238)
        Me.TxtMinAddAmt.Name = "TxtMinAddAmt"
        Me.TxtMinAddAmt.Size = New System.Drawing.Size(200, 22)
        Me.TxtMinAddAmt.TabIndex = 27
        Me.GroupControl1.Controls.Add(Me.LabelControl38)
        Me.GroupControl1.Controls.Add(Me.TxtMinAddAmt)
        '
        'TxtMinAccBal
        '
        Me.LabelControl24.Location = New System.Drawing.Point(415, 267)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Text = "Min. Account Balance:"
        Me.TxtMinAccBal.Location = New System.Drawing.Point(565, 264)
        Me.TxtMinAccBal.Name = "TxtMinAccBal"
        Me.TxtMinAccBal.Size = New System.Drawing.Size(200, 22)
        Me.TxtMinAccBal.TabIndex = 28
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.TxtMinAccBal)
        '
        'txtMinRedeemAmt
        '
        Me.LabelControl52.Location = New System.Drawing.Point(415, 293)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Text = "Min. Redemption:"
        Me.txtMinRedeemAmt.Location = New System.Drawing.Point(565, 290)
        Me.txtMinRedeemAmt.Name = "txtMinRedeemAmt"
        Me.txtMinRedeemAmt.Size = New System.Drawing.Size(200, 22)
        Me.txtMinRedeemAmt.TabIndex = 29
        Me.GroupControl1.Controls.Add(Me.LabelControl52)
        Me.GroupControl1.Controls.Add(Me.txtMinRedeemAmt)
        '
        'txtMinSwitchAmt
        '
        Me.LabelControl53.Location = New System.Drawing.Point(415, 319)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Text = "Min. Switch Units:"
        Me.txtMinSwitchAmt.Location = New System.Drawing.Point(565, 316)
        Me.txtMinSwitchAmt.Name = "txtMinSwitchAmt"
        Me.txtMinSwitchAmt.Size = New System.Drawing.Size(200, 22)
        Me.txtMinSwitchAmt.TabIndex = 30
        Me.GroupControl1.Controls.Add(Me.LabelControl53)
        Me.GroupControl1.Controls.Add(Me.txtMinSwitchAmt)
        '
        'TxtMngFeeRate
        '
        Me.LabelControl39.Location = New System.Drawing.Point(415, 345)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Text = "Management Fee Rate:"
        Me.TxtMngFeeRate.Location = New System.Drawing.Point(565, 342)
        Me.TxtMngFeeRate.Name = "TxtMngFeeRate"
        Me.TxtMngFeeRate.Size = New System.Drawing.Size(200, 22)
        Me.TxtMngFeeRate.TabIndex = 31
        Me.GroupControl1.Controls.Add(Me.LabelControl39)
        Me.GroupControl1.Controls.Add(Me.TxtMngFeeRate)
        '
        'calcPerfFeeRate
        '
        Me.LabelControl51.Location = New System.Drawing.Point(415, 371)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Text = "Performance Fee Rate:"
        Me.calcPerfFeeRate.Location = New System.Drawing.Point(565, 368)
        Me.calcPerfFeeRate.Name = "calcPerfFeeRate"
        Me.calcPerfFeeRate.Size = New System.Drawing.Size(200, 22)
        Me.calcPerfFeeRate.TabIndex = 32
        Me.GroupControl1.Controls.Add(Me.LabelControl51)
        Me.GroupControl1.Controls.Add(Me.calcPerfFeeRate)
        '
        'calcHurdleRate
        '
        Me.LabelControl50.Location = New System.Drawing.Point(415, 397)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Text = "Hurdle Rate:"
        Me.calcHurdleRate.Location = New System.Drawing.Point(565, 394)
        Me.calcHurdleRate.Name = "calcHurdleRate"
        Me.calcHurdleRate.Size = New System.Drawing.Size(200, 22)
        Me.calcHurdleRate.TabIndex = 33
        Me.GroupControl1.Controls.Add(Me.LabelControl50)
        Me.GroupControl1.Controls.Add(Me.calcHurdleRate)
        '
        'CmbRedeemMethod
        '
        Me.LabelControl40.Location = New System.Drawing.Point(415, 423)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Text = "Redemption Method:"
        Me.CmbRedeemMethod.Location = New System.Drawing.Point(565, 420)
        Me.CmbRedeemMethod.Name = "CmbRedeemMethod"
        Me.CmbRedeemMethod.Size = New System.Drawing.Size(200, 22)
        Me.CmbRedeemMethod.TabIndex = 34
        Me.CmbRedeemMethod.Properties.Items.AddRange(New Object() {"By Units", "By Amount"})
        Me.CmbRedeemMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl40)
        Me.GroupControl1.Controls.Add(Me.CmbRedeemMethod)
        '
        'CmbUpfrontCalcMethod
        '
        Me.LabelControl42.Location = New System.Drawing.Point(415, 449)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Text = "Upfront Calc. Method:"
        Me.CmbUpfrontCalcMethod.Location = New System.Drawing.Point(565, 446)
        Me.CmbUpfrontCalcMethod.Name = "CmbUpfrontCalcMethod"
        Me.CmbUpfrontCalcMethod.Size = New System.Drawing.Size(200, 22)
        Me.CmbUpfrontCalcMethod.TabIndex = 35
        Me.CmbUpfrontCalcMethod.Properties.Items.AddRange(New Object() {"On Gross Amount", "On Net Amount"})
        Me.CmbUpfrontCalcMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl42)
        Me.GroupControl1.Controls.Add(Me.CmbUpfrontCalcMethod)
        '
        'TxtPriceRounding
        '
        Me.LabelControl26.Location = New System.Drawing.Point(415, 475)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Text = "Price Rounding:"
        Me.TxtPriceRounding.Location = New System.Drawing.Point(565, 472)
        Me.TxtPriceRounding.Name = "TxtPriceRounding"
        Me.TxtPriceRounding.Size = New System.Drawing.Size(200, 22)
        Me.TxtPriceRounding.TabIndex = 36
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.TxtPriceRounding)
        '
        'TxtSettlementLag
        '
        Me.LabelControl27.Location = New System.Drawing.Point(415, 501)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Text = "Settlement Lag:"
        Me.TxtSettlementLag.Location = New System.Drawing.Point(565, 498)
        Me.TxtSettlementLag.Name = "TxtSettlementLag"
        Me.TxtSettlementLag.Size = New System.Drawing.Size(200, 22)
        Me.TxtSettlementLag.TabIndex = 37
        Me.GroupControl1.Controls.Add(Me.LabelControl27)
        Me.GroupControl1.Controls.Add(Me.TxtSettlementLag)
        '
        'txtMaxSettLag
        '
        Me.LabelControl49.Location = New System.Drawing.Point(815, 33)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Text = "Max. Settlement Lag:"
        Me.txtMaxSettLag.Location = New System.Drawing.Point(965, 30)
        Me.txtMaxSettLag.Name = "txtMaxSettLag"
        Me.txtMaxSettLag.Size = New System.Drawing.Size(95, 22)
        Me.txtMaxSettLag.TabIndex = 38
        Me.GroupControl1.Controls.Add(Me.LabelControl49)
        Me.GroupControl1.Controls.Add(Me.txtMaxSettLag)
        '
        'CmbMaxSettLagType
        '
        Me.CmbMaxSettLagType.Location = New System.Drawing.Point(1065, 30)
        Me.CmbMaxSettLagType.Name = "CmbMaxSettLagType"
        Me.CmbMaxSettLagType.Size = New System.Drawing.Size(100, 22)
        Me.CmbMaxSettLagType.TabIndex = 39
        Me.CmbMaxSettLagType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbMaxSettLagType.Properties.NullText = ""
        Me.CmbMaxSettLagType.Tag = "MaxSettLagType"
        Me.GroupControl1.Controls.Add(Me.CmbMaxSettLagType)
        '
        'CmbSwitchFlag
        '
        Me.LabelControl28.Location = New System.Drawing.Point(815, 59)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Text = "Switch Allowed:"
        Me.CmbSwitchFlag.Location = New System.Drawing.Point(965, 56)
        Me.CmbSwitchFlag.Name = "CmbSwitchFlag"
        Me.CmbSwitchFlag.Size = New System.Drawing.Size(200, 22)
        Me.CmbSwitchFlag.TabIndex = 40
        Me.CmbSwitchFlag.Properties.Items.AddRange(New Object() {"True", "False"})
        Me.CmbSwitchFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl28)
        Me.GroupControl1.Controls.Add(Me.CmbSwitchFlag)
        '
        'CmbSwitchGroup
        '
        Me.LabelControl36.Location = New System.Drawing.Point(815, 85)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Text = "Switch Group:"
        Me.CmbSwitchGroup.Location = New System.Drawing.Point(965, 82)
        Me.CmbSwitchGroup.Name = "CmbSwitchGroup"
        Me.CmbSwitchGroup.Size = New System.Drawing.Size(200, 22)
        Me.CmbSwitchGroup.TabIndex = 41
        Me.CmbSwitchGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbSwitchGroup.Properties.NullText = ""
        Me.GroupControl1.Controls.Add(Me.LabelControl36)
        Me.GroupControl1.Controls.Add(Me.CmbSwitchGroup)
        '
        'CmbIslamicFlag
        '
        Me.LabelControl29.Location = New System.Drawing.Point(815, 111)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Text = "Islamic:"
        Me.CmbIslamicFlag.Location = New System.Drawing.Point(965, 108)
        Me.CmbIslamicFlag.Name = "CmbIslamicFlag"
        Me.CmbIslamicFlag.Size = New System.Drawing.Size(200, 22)
        Me.CmbIslamicFlag.TabIndex = 42
        Me.CmbIslamicFlag.Properties.Items.AddRange(New Object() {"True", "False"})
        Me.CmbIslamicFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl29)
        Me.GroupControl1.Controls.Add(Me.CmbIslamicFlag)
        '
        'CmbTrailerFlag
        '
        Me.LabelControl35.Location = New System.Drawing.Point(815, 137)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Text = "Trailer:"
        Me.CmbTrailerFlag.Location = New System.Drawing.Point(965, 134)
        Me.CmbTrailerFlag.Name = "CmbTrailerFlag"
        Me.CmbTrailerFlag.Size = New System.Drawing.Size(200, 22)
        Me.CmbTrailerFlag.TabIndex = 43
        Me.CmbTrailerFlag.Properties.Items.AddRange(New Object() {"True", "False"})
        Me.CmbTrailerFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl35)
        Me.GroupControl1.Controls.Add(Me.CmbTrailerFlag)
        '
        'CmbEPFSchemeFlag
        '
        Me.LabelControl16.Location = New System.Drawing.Point(815, 163)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Text = "EPF Scheme:"
        Me.CmbEPFSchemeFlag.Location = New System.Drawing.Point(965, 160)
        Me.CmbEPFSchemeFlag.Name = "CmbEPFSchemeFlag"
        Me.CmbEPFSchemeFlag.Size = New System.Drawing.Size(200, 22)
        Me.CmbEPFSchemeFlag.TabIndex = 44
        Me.CmbEPFSchemeFlag.Properties.Items.AddRange(New Object() {"No", "Yes"})
        Me.CmbEPFSchemeFlag.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.CmbEPFSchemeFlag)
        '
        'CmbEPFApproved
        '
        Me.LabelControl43.Location = New System.Drawing.Point(815, 189)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Text = "EPF Approved:"
        Me.CmbEPFApproved.Location = New System.Drawing.Point(965, 186)
        Me.CmbEPFApproved.Name = "CmbEPFApproved"
        Me.CmbEPFApproved.Size = New System.Drawing.Size(200, 22)
        Me.CmbEPFApproved.TabIndex = 45
        Me.CmbEPFApproved.Properties.Items.AddRange(New Object() {"No", "Yes"})
        Me.CmbEPFApproved.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl43)
        Me.GroupControl1.Controls.Add(Me.CmbEPFApproved)
        '
        'dtStartDate
        '
        Me.LabelControl30.Location = New System.Drawing.Point(815, 215)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Text = "Start Date:"
        Me.dtStartDate.Location = New System.Drawing.Point(965, 212)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Size = New System.Drawing.Size(200, 22)
        Me.dtStartDate.TabIndex = 46
        Me.dtStartDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl30)
        Me.GroupControl1.Controls.Add(Me.dtStartDate)
        '
        'dtLaunchDate
        '
        Me.LabelControl31.Location = New System.Drawing.Point(815, 241)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Text = "Launch Date:"
        Me.dtLaunchDate.Location = New System.Drawing.Point(965, 238)
        Me.dtLaunchDate.Name = "dtLaunchDate"
        Me.dtLaunchDate.Size = New System.Drawing.Size(200, 22)
        Me.dtLaunchDate.TabIndex = 47
        Me.dtLaunchDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl31)
        Me.GroupControl1.Controls.Add(Me.dtLaunchDate)
        '
        'dtMaturityDate
        '
        Me.LabelControl32.Location = New System.Drawing.Point(815, 267)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Text = "Maturity Date:"
        Me.dtMaturityDate.Location = New System.Drawing.Point(965, 264)
        Me.dtMaturityDate.Name = "dtMaturityDate"
        Me.dtMaturityDate.Size = New System.Drawing.Size(200, 22)
        Me.dtMaturityDate.TabIndex = 48
        Me.dtMaturityDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl32)
        Me.GroupControl1.Controls.Add(Me.dtMaturityDate)
        '
        'dtFinYearEnd
        '
        Me.LabelControl33.Location = New System.Drawing.Point(815, 293)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Text = "Financial Year End:"
        Me.dtFinYearEnd.Location = New System.Drawing.Point(965, 290)
        Me.dtFinYearEnd.Name = "dtFinYearEnd"
        Me.dtFinYearEnd.Size = New System.Drawing.Size(200, 22)
        Me.dtFinYearEnd.TabIndex = 49
        Me.dtFinYearEnd.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl33)
        Me.GroupControl1.Controls.Add(Me.dtFinYearEnd)
        '
        'dtIniOfferPeriod
        '
        Me.LabelControl34.Location = New System.Drawing.Point(815, 319)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Text = "Initial Offer Period:"
        Me.dtIniOfferPeriod.Location = New System.Drawing.Point(965, 316)
        Me.dtIniOfferPeriod.Name = "dtIniOfferPeriod"
        Me.dtIniOfferPeriod.Size = New System.Drawing.Size(200, 22)
        Me.dtIniOfferPeriod.TabIndex = 50
        Me.dtIniOfferPeriod.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl34)
        Me.GroupControl1.Controls.Add(Me.dtIniOfferPeriod)
        '
        'dtEndofIOP
        '
        Me.LabelControl44.Location = New System.Drawing.Point(815, 345)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Text = "End of Initial Offer:"
        Me.dtEndofIOP.Location = New System.Drawing.Point(965, 342)
        Me.dtEndofIOP.Name = "dtEndofIOP"
        Me.dtEndofIOP.Size = New System.Drawing.Size(200, 22)
        Me.dtEndofIOP.TabIndex = 51
        Me.dtEndofIOP.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.GroupControl1.Controls.Add(Me.LabelControl44)
        Me.GroupControl1.Controls.Add(Me.dtEndofIOP)
        '
        'CmbFundClearBasis
        '
        Me.LabelControl45.Location = New System.Drawing.Point(815, 371)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Text = "Fund Clear Basis:"
        Me.CmbFundClearBasis.Location = New System.Drawing.Point(965, 368)
        Me.CmbFundClearBasis.Name = "CmbFundClearBasis"
        Me.CmbFundClearBasis.Size = New System.Drawing.Size(200, 22)
        Me.CmbFundClearBasis.TabIndex = 52
        Me.CmbFundClearBasis.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbFundClearBasis.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl45)
        Me.GroupControl1.Controls.Add(Me.CmbFundClearBasis)
        '
        'CmbUpFrontInCost
        '
        Me.LabelControl46.Location = New System.Drawing.Point(815, 397)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Text = "Upfront In Cost:"
        Me.CmbUpFrontInCost.Location = New System.Drawing.Point(965, 394)
        Me.CmbUpFrontInCost.Name = "CmbUpFrontInCost"
        Me.CmbUpFrontInCost.Size = New System.Drawing.Size(200, 22)
        Me.CmbUpFrontInCost.TabIndex = 53
        Me.CmbUpFrontInCost.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbUpFrontInCost.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl46)
        Me.GroupControl1.Controls.Add(Me.CmbUpFrontInCost)
        '
        'CmbReInvWithCost
        '
        Me.LabelControl47.Location = New System.Drawing.Point(815, 423)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Text = "Reinvest With Cost:"
        Me.CmbReInvWithCost.Location = New System.Drawing.Point(965, 420)
        Me.CmbReInvWithCost.Name = "CmbReInvWithCost"
        Me.CmbReInvWithCost.Size = New System.Drawing.Size(200, 22)
        Me.CmbReInvWithCost.TabIndex = 54
        Me.CmbReInvWithCost.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.CmbReInvWithCost.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GroupControl1.Controls.Add(Me.LabelControl47)
        Me.GroupControl1.Controls.Add(Me.CmbReInvWithCost)
        '
        'CmbFXSource
        '
        Me.LabelControl48.Location = New System.Drawing.Point(815, 449)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Text = "FX Source:"
        Me.CmbFXSource.Location = New System.Drawing.Point(965, 446)
        Me.CmbFXSource.Name = "CmbFXSource"
        Me.CmbFXSource.Size = New System.Drawing.Size(200, 22)
        Me.CmbFXSource.TabIndex = 55
        Me.CmbFXSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFXSource.Properties.NullText = ""
        Me.CmbFXSource.Tag = "FXSource"
        Me.GroupControl1.Controls.Add(Me.LabelControl48)
        Me.GroupControl1.Controls.Add(Me.CmbFXSource)
        '
        'BtnSave
        '
        Me.BtnSave.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(1060, 544)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 56
        Me.BtnSave.Text = "Save"
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        '
        'GroupControl1
        '
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Text = "Fund Details"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(1200, 65)
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Text = "Fund CALSAVO"
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(31, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(64, 61)
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormCALSAVOFund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 669)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOFund"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fund CALSAVO"
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblFundName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFundName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCurrency As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundCom As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundClass As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundType As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundStructure As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundUniverse As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFundTenure As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundManager As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundTrustee As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundCustodian As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundSubCustodian As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFeederManager As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBankAccount As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFeederTrailerRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFeederComm As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbBenchmark As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtIniOfferPeriod As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinYearEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtMaturityDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtLaunchDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbIslamicFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbSwitchFlag As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSettlementLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPriceRounding As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMinAccBal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMinFundSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtMaxUnits As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtInvestmentPolicy As DevExpress.XtraEditors.TextEdit
End Class
