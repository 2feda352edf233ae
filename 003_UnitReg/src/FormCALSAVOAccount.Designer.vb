Partial Class FormCALSAVOAccount
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CongratulationsStuff1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff33 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff35 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff39 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff41 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff43 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff45 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff47 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff49 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff51 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim CongratulationsStuff53 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOAccount))
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dtRPDate = New DevExpress.XtraEditors.DateEdit()
        Me.TxtRPAmount = New DevExpress.XtraEditors.TextEdit()
        Me.TxtWDLAmount = New DevExpress.XtraEditors.TextEdit()
        Me.dtWDLDate = New DevExpress.XtraEditors.DateEdit()
        Me.CmbAccountCAT = New RiskkControls.RiskkLookUpEdit()
        Me.CmbClientCode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbAgentCode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbClientAddressCode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtFrequency = New DevExpress.XtraEditors.TextEdit()
        Me.CmbRPMode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbWDLMode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbNetWorthMil = New RiskkControls.RiskkLookUpEdit()
        Me.CmbTimeHorizon = New RiskkControls.RiskkLookUpEdit()
        Me.CmbRiskAppetite = New RiskkControls.RiskkLookUpEdit()
        Me.CmbCashflow = New RiskkControls.RiskkLookUpEdit()
        Me.CmbBankAccount1 = New RiskkControls.RiskkLookUpEdit()
        Me.CmbIncDistBankAcc1 = New RiskkControls.RiskkLookUpEdit()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.TxtAccName = New DevExpress.XtraEditors.MemoEdit()
        Me.DtpAccRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.DtpInceptDate = New DevExpress.XtraEditors.DateEdit()
        Me.CmbCompanyID = New RiskkControls.RiskkLookUpEdit()
        Me.CmbSignMethod = New RiskkControls.RiskkLookUpEdit()
        Me.CmbIndInsRank = New RiskkControls.RiskkLookUpEdit()
        Me.CmbDistChannel = New RiskkControls.RiskkLookUpEdit()
        Me.CmbDormantAlert = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtEPFInvCode = New DevExpress.XtraEditors.TextEdit()
        Me.CmbBankAccount2 = New RiskkControls.RiskkLookUpEdit()
        Me.CmbIncDistBankAcc2 = New RiskkControls.RiskkLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageAccDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistChannel = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvInsRank = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnRemoveJoint = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAddJoint = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtOriAccCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkEPFFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkWholesaleFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GCJointClient = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewJoint = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlSignatory = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkJointFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPageOptional = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRemoveAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.groupControlAttachment = New DevExpress.XtraEditors.GroupControl()
        Me.gridAttachments = New DevExpress.XtraGrid.GridControl()
        Me.gvAttachments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gridColFilename = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridBtnDownload = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAttachmentDownload = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelCashflow = New DevExpress.XtraEditors.LabelControl()
        Me.LabelRiskAppetite = New DevExpress.XtraEditors.LabelControl()
        Me.LabelTimeHorizon = New DevExpress.XtraEditors.LabelControl()
        Me.LabelNetWorthMillion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelFrequency = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.gcBeneficial = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColqClientCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRelationship = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.pFooter = New DevExpress.XtraEditors.PanelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRPDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRPDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRPAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtWDLAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWDLDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWDLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountCAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbClientCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbClientAddressCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbRPMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbWDLMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbNetWorthMil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbTimeHorizon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbRiskAppetite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCashflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBankAccount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIncDistBankAcc1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpAccRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpAccRegDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpInceptDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpInceptDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbSignMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIndInsRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDistChannel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDormantAlert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEPFInvCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBankAccount2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIncDistBankAcc2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPageAccDetails.SuspendLayout()
        CType(Me.TxtOriAccCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkEPFFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkWholesaleFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCJointClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCJointClient.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewJoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkJointFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageOptional.SuspendLayout()
        CType(Me.groupControlAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupControlAttachment.SuspendLayout()
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAttachmentDownload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBeneficial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBeneficial.SuspendLayout()
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(711, 72)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(86, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Account CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = Global.UnitReg.My.Resources.Resources.Fendaren_UnitReg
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
        'dtRPDate
        '
        Me.dtRPDate.EditValue = Nothing
        Me.dtRPDate.Location = New System.Drawing.Point(179, 42)
        Me.dtRPDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtRPDate.Name = "dtRPDate"
        Me.dtRPDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRPDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtRPDate.Size = New System.Drawing.Size(86, 20)
        Me.dtRPDate.TabIndex = 2
        CongratulationsStuff1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtRPDate, CongratulationsStuff1)
        '
        'TxtRPAmount
        '
        Me.TxtRPAmount.EditValue = "0"
        Me.TxtRPAmount.Location = New System.Drawing.Point(179, 66)
        Me.TxtRPAmount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtRPAmount.Name = "TxtRPAmount"
        Me.TxtRPAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtRPAmount.Size = New System.Drawing.Size(129, 20)
        Me.TxtRPAmount.TabIndex = 3
        CongratulationsStuff3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtRPAmount, CongratulationsStuff3)
        '
        'TxtWDLAmount
        '
        Me.TxtWDLAmount.EditValue = "0"
        Me.TxtWDLAmount.Location = New System.Drawing.Point(179, 138)
        Me.TxtWDLAmount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtWDLAmount.Name = "TxtWDLAmount"
        Me.TxtWDLAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtWDLAmount.Size = New System.Drawing.Size(129, 20)
        Me.TxtWDLAmount.TabIndex = 6
        CongratulationsStuff5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtWDLAmount, CongratulationsStuff5)
        '
        'dtWDLDate
        '
        Me.dtWDLDate.EditValue = Nothing
        Me.dtWDLDate.Location = New System.Drawing.Point(179, 114)
        Me.dtWDLDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtWDLDate.Name = "dtWDLDate"
        Me.dtWDLDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtWDLDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtWDLDate.Size = New System.Drawing.Size(86, 20)
        Me.dtWDLDate.TabIndex = 5
        CongratulationsStuff7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtWDLDate, CongratulationsStuff7)
        '
        'CmbAccountCAT
        '
        Me.CmbAccountCAT.Location = New System.Drawing.Point(161, 108)
        Me.CmbAccountCAT.Name = "CmbAccountCAT"
        Me.CmbAccountCAT.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAccountCAT.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAccountCAT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbAccountCAT.Properties.DropDownRows = 8
        Me.CmbAccountCAT.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbAccountCAT.Properties.HotTrackItems = False
        Me.CmbAccountCAT.Properties.NullText = ""
        Me.CmbAccountCAT.Properties.PopupWidth = 350
        Me.CmbAccountCAT.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbAccountCAT.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbAccountCAT.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAccountCAT.Size = New System.Drawing.Size(172, 20)
        Me.CmbAccountCAT.TabIndex = 4
        CongratulationsStuff9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff9.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAccountCAT, CongratulationsStuff9)
        '
        'CmbClientCode
        '
        Me.CmbClientCode.Enabled = False
        Me.CmbClientCode.Location = New System.Drawing.Point(161, 204)
        Me.CmbClientCode.Name = "CmbClientCode"
        Me.CmbClientCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbClientCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbClientCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbClientCode.Properties.DropDownRows = 8
        Me.CmbClientCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbClientCode.Properties.HotTrackItems = False
        Me.CmbClientCode.Properties.NullText = ""
        Me.CmbClientCode.Properties.PopupWidth = 350
        Me.CmbClientCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbClientCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbClientCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbClientCode.Size = New System.Drawing.Size(172, 20)
        Me.CmbClientCode.TabIndex = 9
        CongratulationsStuff11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff11.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbClientCode, CongratulationsStuff11)
        '
        'CmbAgentCode
        '
        Me.CmbAgentCode.Location = New System.Drawing.Point(161, 84)
        Me.CmbAgentCode.Name = "CmbAgentCode"
        Me.CmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbAgentCode.Properties.DropDownRows = 8
        Me.CmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbAgentCode.Properties.HotTrackItems = False
        Me.CmbAgentCode.Properties.NullText = ""
        Me.CmbAgentCode.Properties.PopupWidth = 350
        Me.CmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCode.Size = New System.Drawing.Size(172, 20)
        Me.CmbAgentCode.TabIndex = 3
        CongratulationsStuff13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff13.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAgentCode, CongratulationsStuff13)
        '
        'CmbClientAddressCode
        '
        Me.CmbClientAddressCode.Enabled = False
        Me.CmbClientAddressCode.Location = New System.Drawing.Point(161, 228)
        Me.CmbClientAddressCode.Name = "CmbClientAddressCode"
        Me.CmbClientAddressCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbClientAddressCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbClientAddressCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbClientAddressCode.Properties.DropDownRows = 8
        Me.CmbClientAddressCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbClientAddressCode.Properties.HotTrackItems = False
        Me.CmbClientAddressCode.Properties.NullText = ""
        Me.CmbClientAddressCode.Properties.PopupWidth = 350
        Me.CmbClientAddressCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbClientAddressCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbClientAddressCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbClientAddressCode.Size = New System.Drawing.Size(172, 20)
        Me.CmbClientAddressCode.TabIndex = 10
        CongratulationsStuff15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff15.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbClientAddressCode, CongratulationsStuff15)
        '
        'CmbStatus
        '
        Me.CmbStatus.Location = New System.Drawing.Point(161, 276)
        Me.CmbStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbStatus.Properties.Appearance.Options.UseBackColor = True
        Me.CmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbStatus.Properties.Items.AddRange(New Object() {"Active", "Dormant", "Blocked", "Closed"})
        Me.CmbStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbStatus.Size = New System.Drawing.Size(108, 20)
        Me.CmbStatus.TabIndex = 12
        CongratulationsStuff17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff17.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbStatus, CongratulationsStuff17)
        '
        'TxtFrequency
        '
        Me.TxtFrequency.EditValue = "12"
        Me.TxtFrequency.Location = New System.Drawing.Point(179, 162)
        Me.TxtFrequency.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFrequency.Name = "TxtFrequency"
        Me.TxtFrequency.Properties.MaxLength = 2
        Me.TxtFrequency.Size = New System.Drawing.Size(43, 20)
        Me.TxtFrequency.TabIndex = 7
        CongratulationsStuff19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff19.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtFrequency, CongratulationsStuff19)
        '
        'CmbRPMode
        '
        Me.CmbRPMode.Location = New System.Drawing.Point(179, 18)
        Me.CmbRPMode.Name = "CmbRPMode"
        Me.CmbRPMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbRPMode.Properties.DropDownRows = 8
        Me.CmbRPMode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbRPMode.Properties.HotTrackItems = False
        Me.CmbRPMode.Properties.NullText = ""
        Me.CmbRPMode.Properties.PopupWidth = 350
        Me.CmbRPMode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbRPMode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbRPMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbRPMode.Size = New System.Drawing.Size(86, 20)
        Me.CmbRPMode.TabIndex = 1
        Me.CmbRPMode.Tag = "PaymentMode"
        CongratulationsStuff21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff21.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbRPMode, CongratulationsStuff21)
        '
        'CmbWDLMode
        '
        Me.CmbWDLMode.Location = New System.Drawing.Point(179, 90)
        Me.CmbWDLMode.Name = "CmbWDLMode"
        Me.CmbWDLMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbWDLMode.Properties.DropDownRows = 8
        Me.CmbWDLMode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbWDLMode.Properties.HotTrackItems = False
        Me.CmbWDLMode.Properties.NullText = ""
        Me.CmbWDLMode.Properties.PopupWidth = 350
        Me.CmbWDLMode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbWDLMode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbWDLMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbWDLMode.Size = New System.Drawing.Size(86, 20)
        Me.CmbWDLMode.TabIndex = 4
        Me.CmbWDLMode.Tag = "PaymentMode"
        CongratulationsStuff23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff23.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbWDLMode, CongratulationsStuff23)
        '
        'CmbNetWorthMil
        '
        Me.CmbNetWorthMil.Location = New System.Drawing.Point(510, 18)
        Me.CmbNetWorthMil.Name = "CmbNetWorthMil"
        Me.CmbNetWorthMil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbNetWorthMil.Properties.DropDownRows = 8
        Me.CmbNetWorthMil.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbNetWorthMil.Properties.HotTrackItems = False
        Me.CmbNetWorthMil.Properties.NullText = ""
        Me.CmbNetWorthMil.Properties.PopupWidth = 350
        Me.CmbNetWorthMil.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbNetWorthMil.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbNetWorthMil.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbNetWorthMil.Size = New System.Drawing.Size(152, 20)
        Me.CmbNetWorthMil.TabIndex = 8
        Me.CmbNetWorthMil.Tag = "NetWorthMill"
        CongratulationsStuff25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff25.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbNetWorthMil, CongratulationsStuff25)
        '
        'CmbTimeHorizon
        '
        Me.CmbTimeHorizon.Location = New System.Drawing.Point(510, 42)
        Me.CmbTimeHorizon.Name = "CmbTimeHorizon"
        Me.CmbTimeHorizon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbTimeHorizon.Properties.DropDownRows = 8
        Me.CmbTimeHorizon.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbTimeHorizon.Properties.HotTrackItems = False
        Me.CmbTimeHorizon.Properties.NullText = ""
        Me.CmbTimeHorizon.Properties.PopupWidth = 350
        Me.CmbTimeHorizon.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbTimeHorizon.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbTimeHorizon.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbTimeHorizon.Size = New System.Drawing.Size(152, 20)
        Me.CmbTimeHorizon.TabIndex = 9
        Me.CmbTimeHorizon.Tag = "TimeHorizon"
        CongratulationsStuff27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff27.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbTimeHorizon, CongratulationsStuff27)
        '
        'CmbRiskAppetite
        '
        Me.CmbRiskAppetite.Location = New System.Drawing.Point(510, 66)
        Me.CmbRiskAppetite.Name = "CmbRiskAppetite"
        Me.CmbRiskAppetite.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbRiskAppetite.Properties.DropDownRows = 8
        Me.CmbRiskAppetite.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbRiskAppetite.Properties.HotTrackItems = False
        Me.CmbRiskAppetite.Properties.NullText = ""
        Me.CmbRiskAppetite.Properties.PopupWidth = 350
        Me.CmbRiskAppetite.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbRiskAppetite.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbRiskAppetite.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbRiskAppetite.Size = New System.Drawing.Size(152, 20)
        Me.CmbRiskAppetite.TabIndex = 10
        Me.CmbRiskAppetite.Tag = "RiskAppetite"
        CongratulationsStuff29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff29.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbRiskAppetite, CongratulationsStuff29)
        '
        'CmbCashflow
        '
        Me.CmbCashflow.Location = New System.Drawing.Point(510, 90)
        Me.CmbCashflow.Name = "CmbCashflow"
        Me.CmbCashflow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbCashflow.Properties.DropDownRows = 8
        Me.CmbCashflow.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCashflow.Properties.HotTrackItems = False
        Me.CmbCashflow.Properties.NullText = ""
        Me.CmbCashflow.Properties.PopupWidth = 350
        Me.CmbCashflow.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCashflow.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCashflow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCashflow.Size = New System.Drawing.Size(152, 20)
        Me.CmbCashflow.TabIndex = 11
        Me.CmbCashflow.Tag = "CashFlow"
        CongratulationsStuff31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff31.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCashflow, CongratulationsStuff31)
        '
        'CmbBankAccount1
        '
        Me.CmbBankAccount1.Location = New System.Drawing.Point(522, 60)
        Me.CmbBankAccount1.Name = "CmbBankAccount1"
        Me.CmbBankAccount1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbBankAccount1.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBankAccount1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbBankAccount1.Properties.DropDownRows = 8
        Me.CmbBankAccount1.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbBankAccount1.Properties.HotTrackItems = False
        Me.CmbBankAccount1.Properties.NullText = ""
        Me.CmbBankAccount1.Properties.PopupWidth = 350
        Me.CmbBankAccount1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbBankAccount1.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbBankAccount1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount1.Size = New System.Drawing.Size(155, 20)
        Me.CmbBankAccount1.TabIndex = 18
        CongratulationsStuff33.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff33.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbBankAccount1, CongratulationsStuff33)
        '
        'CmbIncDistBankAcc1
        '
        Me.CmbIncDistBankAcc1.Location = New System.Drawing.Point(522, 84)
        Me.CmbIncDistBankAcc1.Name = "CmbIncDistBankAcc1"
        Me.CmbIncDistBankAcc1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIncDistBankAcc1.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIncDistBankAcc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbIncDistBankAcc1.Properties.DropDownRows = 8
        Me.CmbIncDistBankAcc1.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbIncDistBankAcc1.Properties.HotTrackItems = False
        Me.CmbIncDistBankAcc1.Properties.NullText = ""
        Me.CmbIncDistBankAcc1.Properties.PopupWidth = 350
        Me.CmbIncDistBankAcc1.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbIncDistBankAcc1.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbIncDistBankAcc1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbIncDistBankAcc1.Size = New System.Drawing.Size(155, 20)
        Me.CmbIncDistBankAcc1.TabIndex = 19
        CongratulationsStuff35.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff35.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbIncDistBankAcc1, CongratulationsStuff35)
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(161, 12)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 15
        Me.TxtCode.Size = New System.Drawing.Size(172, 20)
        Me.TxtCode.TabIndex = 1
        CongratulationsStuff37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff37.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, CongratulationsStuff37)
        '
        'TxtAccName
        '
        Me.TxtAccName.Location = New System.Drawing.Point(161, 37)
        Me.TxtAccName.Name = "TxtAccName"
        Me.TxtAccName.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAccName.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAccName.Size = New System.Drawing.Size(172, 43)
        Me.TxtAccName.TabIndex = 2
        CongratulationsStuff39.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff39.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAccName, CongratulationsStuff39)
        '
        'DtpAccRegDate
        '
        Me.DtpAccRegDate.EditValue = Nothing
        Me.DtpAccRegDate.Location = New System.Drawing.Point(161, 156)
        Me.DtpAccRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DtpAccRegDate.Name = "DtpAccRegDate"
        Me.DtpAccRegDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DtpAccRegDate.Properties.Appearance.Options.UseBackColor = True
        Me.DtpAccRegDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtpAccRegDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtpAccRegDate.Size = New System.Drawing.Size(108, 20)
        Me.DtpAccRegDate.TabIndex = 7
        CongratulationsStuff41.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff41.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.DtpAccRegDate, CongratulationsStuff41)
        '
        'DtpInceptDate
        '
        Me.DtpInceptDate.EditValue = Nothing
        Me.DtpInceptDate.Location = New System.Drawing.Point(161, 180)
        Me.DtpInceptDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DtpInceptDate.Name = "DtpInceptDate"
        Me.DtpInceptDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DtpInceptDate.Properties.Appearance.Options.UseBackColor = True
        Me.DtpInceptDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtpInceptDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtpInceptDate.Size = New System.Drawing.Size(108, 20)
        Me.DtpInceptDate.TabIndex = 8
        CongratulationsStuff43.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff43.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.DtpInceptDate, CongratulationsStuff43)
        '
        'CmbCompanyID
        '
        Me.CmbCompanyID.Location = New System.Drawing.Point(161, 132)
        Me.CmbCompanyID.Name = "CmbCompanyID"
        Me.CmbCompanyID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCompanyID.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCompanyID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbCompanyID.Properties.DropDownRows = 8
        Me.CmbCompanyID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCompanyID.Properties.HotTrackItems = False
        Me.CmbCompanyID.Properties.NullText = ""
        Me.CmbCompanyID.Properties.PopupWidth = 350
        Me.CmbCompanyID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCompanyID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbCompanyID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCompanyID.Size = New System.Drawing.Size(108, 20)
        Me.CmbCompanyID.TabIndex = 5
        CongratulationsStuff45.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff45.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCompanyID, CongratulationsStuff45)
        '
        'CmbSignMethod
        '
        Me.CmbSignMethod.Location = New System.Drawing.Point(161, 252)
        Me.CmbSignMethod.Name = "CmbSignMethod"
        Me.CmbSignMethod.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbSignMethod.Properties.Appearance.Options.UseBackColor = True
        Me.CmbSignMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbSignMethod.Properties.DropDownRows = 8
        Me.CmbSignMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbSignMethod.Properties.HotTrackItems = False
        Me.CmbSignMethod.Properties.NullText = ""
        Me.CmbSignMethod.Properties.PopupWidth = 350
        Me.CmbSignMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbSignMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbSignMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbSignMethod.Size = New System.Drawing.Size(172, 20)
        Me.CmbSignMethod.TabIndex = 11
        Me.CmbSignMethod.Tag = "SignatoryMethod"
        CongratulationsStuff47.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff47.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbSignMethod, CongratulationsStuff47)
        '
        'CmbIndInsRank
        '
        Me.CmbIndInsRank.Location = New System.Drawing.Point(161, 324)
        Me.CmbIndInsRank.Name = "CmbIndInsRank"
        Me.CmbIndInsRank.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbIndInsRank.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIndInsRank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbIndInsRank.Properties.DropDownRows = 8
        Me.CmbIndInsRank.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbIndInsRank.Properties.HotTrackItems = False
        Me.CmbIndInsRank.Properties.NullText = ""
        Me.CmbIndInsRank.Properties.PopupWidth = 350
        Me.CmbIndInsRank.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbIndInsRank.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbIndInsRank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbIndInsRank.Size = New System.Drawing.Size(108, 20)
        Me.CmbIndInsRank.TabIndex = 14
        Me.CmbIndInsRank.Tag = "IndInsRank"
        CongratulationsStuff49.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff49.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbIndInsRank, CongratulationsStuff49)
        '
        'CmbDistChannel
        '
        Me.CmbDistChannel.Location = New System.Drawing.Point(161, 348)
        Me.CmbDistChannel.Name = "CmbDistChannel"
        Me.CmbDistChannel.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDistChannel.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDistChannel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbDistChannel.Properties.DropDownRows = 8
        Me.CmbDistChannel.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbDistChannel.Properties.HotTrackItems = False
        Me.CmbDistChannel.Properties.NullText = ""
        Me.CmbDistChannel.Properties.PopupWidth = 350
        Me.CmbDistChannel.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbDistChannel.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbDistChannel.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbDistChannel.Size = New System.Drawing.Size(108, 20)
        Me.CmbDistChannel.TabIndex = 15
        Me.CmbDistChannel.Tag = "DistChannel"
        CongratulationsStuff51.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff51.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbDistChannel, CongratulationsStuff51)
        '
        'CmbDormantAlert
        '
        Me.CmbDormantAlert.Location = New System.Drawing.Point(161, 300)
        Me.CmbDormantAlert.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbDormantAlert.Name = "CmbDormantAlert"
        Me.CmbDormantAlert.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbDormantAlert.Properties.Appearance.Options.UseBackColor = True
        Me.CmbDormantAlert.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDormantAlert.Properties.Items.AddRange(New Object() {"New Account", "Existing Account", "No Dormant Alert"})
        Me.CmbDormantAlert.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbDormantAlert.Size = New System.Drawing.Size(108, 20)
        Me.CmbDormantAlert.TabIndex = 13
        CongratulationsStuff53.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CongratulationsStuff53.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbDormantAlert, CongratulationsStuff53)
        '
        'TxtEPFInvCode
        '
        Me.TxtEPFInvCode.Location = New System.Drawing.Point(522, 36)
        Me.TxtEPFInvCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtEPFInvCode.Name = "TxtEPFInvCode"
        Me.TxtEPFInvCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtEPFInvCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtEPFInvCode.Properties.MaxLength = 15
        Me.TxtEPFInvCode.Size = New System.Drawing.Size(155, 20)
        Me.TxtEPFInvCode.TabIndex = 17
        '
        'CmbBankAccount2
        '
        Me.CmbBankAccount2.Location = New System.Drawing.Point(522, 108)
        Me.CmbBankAccount2.Name = "CmbBankAccount2"
        Me.CmbBankAccount2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbBankAccount2.Properties.Appearance.Options.UseBackColor = True
        Me.CmbBankAccount2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbBankAccount2.Properties.DropDownRows = 8
        Me.CmbBankAccount2.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbBankAccount2.Properties.HotTrackItems = False
        Me.CmbBankAccount2.Properties.NullText = ""
        Me.CmbBankAccount2.Properties.PopupWidth = 350
        Me.CmbBankAccount2.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbBankAccount2.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbBankAccount2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbBankAccount2.Size = New System.Drawing.Size(155, 20)
        Me.CmbBankAccount2.TabIndex = 20
        '
        'CmbIncDistBankAcc2
        '
        Me.CmbIncDistBankAcc2.Location = New System.Drawing.Point(522, 132)
        Me.CmbIncDistBankAcc2.Name = "CmbIncDistBankAcc2"
        Me.CmbIncDistBankAcc2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbIncDistBankAcc2.Properties.Appearance.Options.UseBackColor = True
        Me.CmbIncDistBankAcc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.CmbIncDistBankAcc2.Properties.DropDownRows = 8
        Me.CmbIncDistBankAcc2.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbIncDistBankAcc2.Properties.HotTrackItems = False
        Me.CmbIncDistBankAcc2.Properties.NullText = ""
        Me.CmbIncDistBankAcc2.Properties.PopupWidth = 350
        Me.CmbIncDistBankAcc2.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbIncDistBankAcc2.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbIncDistBankAcc2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbIncDistBankAcc2.Size = New System.Drawing.Size(155, 20)
        Me.CmbIncDistBankAcc2.TabIndex = 21
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 72)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageAccDetails
        Me.XtraTabControl1.Size = New System.Drawing.Size(711, 438)
        Me.XtraTabControl1.TabIndex = 52
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageAccDetails, Me.XtraTabPageOptional})
        '
        'XtraTabPageAccDetails
        '
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl25)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbDormantAlert)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbDistChannel)
        Me.XtraTabPageAccDetails.Controls.Add(Me.lblDistChannel)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbIndInsRank)
        Me.XtraTabPageAccDetails.Controls.Add(Me.lblInvInsRank)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbSignMethod)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl24)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbCompanyID)
        Me.XtraTabPageAccDetails.Controls.Add(Me.DtpInceptDate)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl23)
        Me.XtraTabPageAccDetails.Controls.Add(Me.DtpAccRegDate)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl22)
        Me.XtraTabPageAccDetails.Controls.Add(Me.TxtAccName)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbIncDistBankAcc2)
        Me.XtraTabPageAccDetails.Controls.Add(Me.BtnRemoveJoint)
        Me.XtraTabPageAccDetails.Controls.Add(Me.BtnAddJoint)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbIncDistBankAcc1)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbBankAccount2)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbBankAccount1)
        Me.XtraTabPageAccDetails.Controls.Add(Me.TxtOriAccCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl21)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl20)
        Me.XtraTabPageAccDetails.Controls.Add(Me.ChkEPFFlag)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl17)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl16)
        Me.XtraTabPageAccDetails.Controls.Add(Me.ChkWholesaleFlag)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl15)
        Me.XtraTabPageAccDetails.Controls.Add(Me.GCJointClient)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl14)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl12)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl19)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl11)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl18)
        Me.XtraTabPageAccDetails.Controls.Add(Me.TxtEPFInvCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControlSignatory)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbStatus)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl13)
        Me.XtraTabPageAccDetails.Controls.Add(Me.ChkJointFlag)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LblCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LblDesc)
        Me.XtraTabPageAccDetails.Controls.Add(Me.TxtCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbAccountCAT)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbClientCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbAgentCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl1)
        Me.XtraTabPageAccDetails.Controls.Add(Me.CmbClientAddressCode)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl2)
        Me.XtraTabPageAccDetails.Controls.Add(Me.LabelControl3)
        Me.XtraTabPageAccDetails.Name = "XtraTabPageAccDetails"
        Me.XtraTabPageAccDetails.Size = New System.Drawing.Size(709, 415)
        Me.XtraTabPageAccDetails.Text = "Account Details"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(36, 303)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl25.TabIndex = 90
        Me.LabelControl25.Text = "Dormant Alert:"
        '
        'lblDistChannel
        '
        Me.lblDistChannel.Location = New System.Drawing.Point(36, 351)
        Me.lblDistChannel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblDistChannel.Name = "lblDistChannel"
        Me.lblDistChannel.Size = New System.Drawing.Size(100, 13)
        Me.lblDistChannel.TabIndex = 88
        Me.lblDistChannel.Text = "Distribution Channel:"
        '
        'lblInvInsRank
        '
        Me.lblInvInsRank.Location = New System.Drawing.Point(36, 327)
        Me.lblInvInsRank.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblInvInsRank.Name = "lblInvInsRank"
        Me.lblInvInsRank.Size = New System.Drawing.Size(106, 13)
        Me.lblInvInsRank.TabIndex = 86
        Me.lblInvInsRank.Text = "Indv/Institution Rank:"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(36, 135)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl24.TabIndex = 84
        Me.LabelControl24.Text = "Company ID:"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(36, 183)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl23.TabIndex = 82
        Me.LabelControl23.Text = "Inception Date:"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(36, 159)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl22.TabIndex = 80
        Me.LabelControl22.Text = "Acc. Registration Date:"
        '
        'BtnRemoveJoint
        '
        Me.BtnRemoveJoint.Location = New System.Drawing.Point(615, 382)
        Me.BtnRemoveJoint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnRemoveJoint.Name = "BtnRemoveJoint"
        Me.BtnRemoveJoint.Size = New System.Drawing.Size(58, 20)
        Me.BtnRemoveJoint.TabIndex = 52
        Me.BtnRemoveJoint.TabStop = False
        Me.BtnRemoveJoint.Text = "Remove"
        Me.BtnRemoveJoint.Visible = False
        '
        'BtnAddJoint
        '
        Me.BtnAddJoint.Location = New System.Drawing.Point(552, 382)
        Me.BtnAddJoint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnAddJoint.Name = "BtnAddJoint"
        Me.BtnAddJoint.Size = New System.Drawing.Size(57, 20)
        Me.BtnAddJoint.TabIndex = 51
        Me.BtnAddJoint.TabStop = False
        Me.BtnAddJoint.Text = "Add"
        Me.BtnAddJoint.Visible = False
        '
        'TxtOriAccCode
        '
        Me.TxtOriAccCode.Location = New System.Drawing.Point(522, 156)
        Me.TxtOriAccCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtOriAccCode.Name = "TxtOriAccCode"
        Me.TxtOriAccCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TxtOriAccCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtOriAccCode.Properties.MaxLength = 20
        Me.TxtOriAccCode.Size = New System.Drawing.Size(124, 20)
        Me.TxtOriAccCode.TabIndex = 22
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(374, 159)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl21.TabIndex = 78
        Me.LabelControl21.Text = "Original Account Code:"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(36, 39)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl20.TabIndex = 76
        Me.LabelControl20.Text = "Account Name:"
        '
        'ChkEPFFlag
        '
        Me.ChkEPFFlag.Location = New System.Drawing.Point(520, 14)
        Me.ChkEPFFlag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkEPFFlag.Name = "ChkEPFFlag"
        Me.ChkEPFFlag.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Black
        Me.ChkEPFFlag.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChkEPFFlag.Properties.Caption = ""
        Me.ChkEPFFlag.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChkEPFFlag.Size = New System.Drawing.Size(18, 18)
        Me.ChkEPFFlag.TabIndex = 16
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(374, 15)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl17.TabIndex = 74
        Me.LabelControl17.Text = "EPF Flag:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(374, 135)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(125, 13)
        Me.LabelControl16.TabIndex = 72
        Me.LabelControl16.Text = "Inc. Dist. Bank Account 2:"
        '
        'ChkWholesaleFlag
        '
        Me.ChkWholesaleFlag.Location = New System.Drawing.Point(520, 182)
        Me.ChkWholesaleFlag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkWholesaleFlag.Name = "ChkWholesaleFlag"
        Me.ChkWholesaleFlag.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Black
        Me.ChkWholesaleFlag.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChkWholesaleFlag.Properties.Caption = ""
        Me.ChkWholesaleFlag.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChkWholesaleFlag.Size = New System.Drawing.Size(18, 18)
        Me.ChkWholesaleFlag.TabIndex = 23
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(374, 183)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl15.TabIndex = 69
        Me.LabelControl15.Text = "Wholesale Flag:"
        '
        'GCJointClient
        '
        Me.GCJointClient.Controls.Add(Me.GridControl1)
        Me.GCJointClient.Location = New System.Drawing.Point(360, 230)
        Me.GCJointClient.Name = "GCJointClient"
        Me.GCJointClient.Size = New System.Drawing.Size(315, 149)
        Me.GCJointClient.TabIndex = 50
        Me.GCJointClient.Text = "Joint Client"
        Me.GCJointClient.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 23)
        Me.GridControl1.MainView = Me.GridViewJoint
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(311, 124)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewJoint})
        '
        'GridViewJoint
        '
        Me.GridViewJoint.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridViewJoint.GridControl = Me.GridControl1
        Me.GridViewJoint.Name = "GridViewJoint"
        Me.GridViewJoint.OptionsBehavior.Editable = False
        Me.GridViewJoint.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Client Code"
        Me.GridColumn1.FieldName = "qClientCode"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Relationship"
        Me.GridColumn2.FieldName = "Relationship"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(374, 87)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl14.TabIndex = 63
        Me.LabelControl14.Text = "Inc. Dist. Bank Account:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(374, 111)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(118, 13)
        Me.LabelControl12.TabIndex = 60
        Me.LabelControl12.Text = "Bank Account Number 2:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(374, 63)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl19.TabIndex = 61
        Me.LabelControl19.Text = "Bank Account Number:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(36, 279)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl11.TabIndex = 57
        Me.LabelControl11.Text = "Status:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(374, 39)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "EPF Account Code:"
        '
        'LabelControlSignatory
        '
        Me.LabelControlSignatory.Location = New System.Drawing.Point(36, 255)
        Me.LabelControlSignatory.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControlSignatory.Name = "LabelControlSignatory"
        Me.LabelControlSignatory.Size = New System.Drawing.Size(89, 13)
        Me.LabelControlSignatory.TabIndex = 53
        Me.LabelControlSignatory.Text = "Signatory Method:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(374, 206)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl13.TabIndex = 52
        Me.LabelControl13.Text = "Joint Flag:"
        '
        'ChkJointFlag
        '
        Me.ChkJointFlag.Location = New System.Drawing.Point(520, 206)
        Me.ChkJointFlag.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ChkJointFlag.Name = "ChkJointFlag"
        Me.ChkJointFlag.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Black
        Me.ChkJointFlag.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ChkJointFlag.Properties.Caption = ""
        Me.ChkJointFlag.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ChkJointFlag.Size = New System.Drawing.Size(18, 18)
        Me.ChkJointFlag.TabIndex = 24
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(36, 15)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(71, 13)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Account Code:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(36, 207)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(98, 13)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Primary Client Code:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(36, 87)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Agent Code:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(36, 231)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Address Client Code:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(36, 111)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Account CAT:"
        '
        'XtraTabPageOptional
        '
        Me.XtraTabPageOptional.Controls.Add(Me.btnRemoveAttachment)
        Me.XtraTabPageOptional.Controls.Add(Me.groupControlAttachment)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl8)
        Me.XtraTabPageOptional.Controls.Add(Me.BtnBrowse)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbCashflow)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbRiskAppetite)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbTimeHorizon)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbNetWorthMil)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbWDLMode)
        Me.XtraTabPageOptional.Controls.Add(Me.CmbRPMode)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelCashflow)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelRiskAppetite)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelTimeHorizon)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelNetWorthMillion)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelFrequency)
        Me.XtraTabPageOptional.Controls.Add(Me.TxtFrequency)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl4)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl5)
        Me.XtraTabPageOptional.Controls.Add(Me.dtRPDate)
        Me.XtraTabPageOptional.Controls.Add(Me.BtnAdd)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl6)
        Me.XtraTabPageOptional.Controls.Add(Me.btnRemove)
        Me.XtraTabPageOptional.Controls.Add(Me.TxtRPAmount)
        Me.XtraTabPageOptional.Controls.Add(Me.gcBeneficial)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl7)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl10)
        Me.XtraTabPageOptional.Controls.Add(Me.TxtWDLAmount)
        Me.XtraTabPageOptional.Controls.Add(Me.LabelControl9)
        Me.XtraTabPageOptional.Controls.Add(Me.dtWDLDate)
        Me.XtraTabPageOptional.Name = "XtraTabPageOptional"
        Me.XtraTabPageOptional.Size = New System.Drawing.Size(709, 415)
        Me.XtraTabPageOptional.Text = "Optional Details"
        '
        'btnRemoveAttachment
        '
        Me.btnRemoveAttachment.Location = New System.Drawing.Point(596, 304)
        Me.btnRemoveAttachment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRemoveAttachment.Name = "btnRemoveAttachment"
        Me.btnRemoveAttachment.Size = New System.Drawing.Size(58, 20)
        Me.btnRemoveAttachment.TabIndex = 95
        Me.btnRemoveAttachment.TabStop = False
        Me.btnRemoveAttachment.Text = "Remove"
        '
        'groupControlAttachment
        '
        Me.groupControlAttachment.Controls.Add(Me.gridAttachments)
        Me.groupControlAttachment.Location = New System.Drawing.Point(386, 151)
        Me.groupControlAttachment.Name = "groupControlAttachment"
        Me.groupControlAttachment.Size = New System.Drawing.Size(276, 148)
        Me.groupControlAttachment.TabIndex = 47
        Me.groupControlAttachment.Text = "Attachments"
        '
        'gridAttachments
        '
        Me.gridAttachments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridAttachments.Location = New System.Drawing.Point(2, 23)
        Me.gridAttachments.MainView = Me.gvAttachments
        Me.gridAttachments.Name = "gridAttachments"
        Me.gridAttachments.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnAttachmentDownload})
        Me.gridAttachments.Size = New System.Drawing.Size(272, 123)
        Me.gridAttachments.TabIndex = 0
        Me.gridAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAttachments})
        '
        'gvAttachments
        '
        Me.gvAttachments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gridColFilename, Me.gridBtnDownload})
        Me.gvAttachments.GridControl = Me.gridAttachments
        Me.gvAttachments.Name = "gvAttachments"
        Me.gvAttachments.OptionsView.ShowGroupPanel = False
        '
        'gridColFilename
        '
        Me.gridColFilename.Caption = "Filename"
        Me.gridColFilename.FieldName = "FileName"
        Me.gridColFilename.Name = "gridColFilename"
        Me.gridColFilename.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.gridColFilename.OptionsColumn.AllowMove = False
        Me.gridColFilename.Visible = True
        Me.gridColFilename.VisibleIndex = 0
        '
        'gridBtnDownload
        '
        Me.gridBtnDownload.Caption = "Download"
        Me.gridBtnDownload.ColumnEdit = Me.btnAttachmentDownload
        Me.gridBtnDownload.DisplayFormat.FormatString = "Download"
        Me.gridBtnDownload.Name = "gridBtnDownload"
        Me.gridBtnDownload.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.gridBtnDownload.ToolTip = "Download Attachment"
        Me.gridBtnDownload.Visible = True
        Me.gridBtnDownload.VisibleIndex = 1
        '
        'btnAttachmentDownload
        '
        Me.btnAttachmentDownload.AutoHeight = False
        Me.btnAttachmentDownload.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Download", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btnAttachmentDownload.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnAttachmentDownload.DisplayFormat.FormatString = "Download"
        Me.btnAttachmentDownload.Name = "btnAttachmentDownload"
        Me.btnAttachmentDownload.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.btnAttachmentDownload.UseReadOnlyAppearance = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(386, 117)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl8.TabIndex = 94
        Me.LabelControl8.Text = "Attachments :"
        '
        'BtnBrowse
        '
        Me.BtnBrowse.ImageOptions.Image = CType(resources.GetObject("BtnBrowse.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnBrowse.Location = New System.Drawing.Point(516, 304)
        Me.BtnBrowse.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnBrowse.Name = "BtnBrowse"
        Me.BtnBrowse.Size = New System.Drawing.Size(74, 20)
        Me.BtnBrowse.TabIndex = 93
        Me.BtnBrowse.Text = "Upload"
        Me.BtnBrowse.ToolTip = "Upload attachment(s)"
        '
        'LabelCashflow
        '
        Me.LabelCashflow.Location = New System.Drawing.Point(386, 93)
        Me.LabelCashflow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelCashflow.Name = "LabelCashflow"
        Me.LabelCashflow.Size = New System.Drawing.Size(79, 13)
        Me.LabelCashflow.TabIndex = 92
        Me.LabelCashflow.Text = "Cashflow ('000):"
        '
        'LabelRiskAppetite
        '
        Me.LabelRiskAppetite.Location = New System.Drawing.Point(386, 69)
        Me.LabelRiskAppetite.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelRiskAppetite.Name = "LabelRiskAppetite"
        Me.LabelRiskAppetite.Size = New System.Drawing.Size(67, 13)
        Me.LabelRiskAppetite.TabIndex = 90
        Me.LabelRiskAppetite.Text = "Risk Appetite:"
        '
        'LabelTimeHorizon
        '
        Me.LabelTimeHorizon.Location = New System.Drawing.Point(386, 45)
        Me.LabelTimeHorizon.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelTimeHorizon.Name = "LabelTimeHorizon"
        Me.LabelTimeHorizon.Size = New System.Drawing.Size(65, 13)
        Me.LabelTimeHorizon.TabIndex = 88
        Me.LabelTimeHorizon.Text = "Time Horizon:"
        '
        'LabelNetWorthMillion
        '
        Me.LabelNetWorthMillion.Location = New System.Drawing.Point(386, 21)
        Me.LabelNetWorthMillion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelNetWorthMillion.Name = "LabelNetWorthMillion"
        Me.LabelNetWorthMillion.Size = New System.Drawing.Size(85, 13)
        Me.LabelNetWorthMillion.TabIndex = 86
        Me.LabelNetWorthMillion.Text = "Net Worth Million:"
        '
        'LabelFrequency
        '
        Me.LabelFrequency.Location = New System.Drawing.Point(40, 165)
        Me.LabelFrequency.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelFrequency.Name = "LabelFrequency"
        Me.LabelFrequency.Size = New System.Drawing.Size(55, 13)
        Me.LabelFrequency.TabIndex = 84
        Me.LabelFrequency.Text = "Frequency:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(40, 93)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl4.TabIndex = 82
        Me.LabelControl4.Text = "Regular WDL Mode:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(40, 21)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(115, 13)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Regular Payment Mode:"
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(185, 340)
        Me.BtnAdd.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(57, 20)
        Me.BtnAdd.TabIndex = 12
        Me.BtnAdd.TabStop = False
        Me.BtnAdd.Text = "Add"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(40, 45)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl6.TabIndex = 22
        Me.LabelControl6.Text = "Regular Payment Date:"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(248, 340)
        Me.btnRemove.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(58, 20)
        Me.btnRemove.TabIndex = 13
        Me.btnRemove.TabStop = False
        Me.btnRemove.Text = "Remove"
        '
        'gcBeneficial
        '
        Me.gcBeneficial.Controls.Add(Me.GridControl)
        Me.gcBeneficial.Location = New System.Drawing.Point(40, 187)
        Me.gcBeneficial.Name = "gcBeneficial"
        Me.gcBeneficial.Size = New System.Drawing.Size(268, 148)
        Me.gcBeneficial.TabIndex = 46
        Me.gcBeneficial.Text = "Account Beneficial"
        '
        'GridControl
        '
        Me.GridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl.Location = New System.Drawing.Point(2, 23)
        Me.GridControl.MainView = Me.GridView
        Me.GridControl.Name = "GridControl"
        Me.GridControl.Size = New System.Drawing.Size(264, 123)
        Me.GridControl.TabIndex = 0
        Me.GridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'GridView
        '
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColqClientCode, Me.gvColRelationship})
        Me.GridView.GridControl = Me.GridControl
        Me.GridView.Name = "GridView"
        Me.GridView.OptionsBehavior.Editable = False
        Me.GridView.OptionsView.ShowGroupPanel = False
        '
        'gvColqClientCode
        '
        Me.gvColqClientCode.Caption = "Beneficial Code"
        Me.gvColqClientCode.FieldName = "qClientCode"
        Me.gvColqClientCode.Name = "gvColqClientCode"
        Me.gvColqClientCode.Visible = True
        Me.gvColqClientCode.VisibleIndex = 0
        '
        'gvColRelationship
        '
        Me.gvColRelationship.Caption = "Relationship"
        Me.gvColRelationship.FieldName = "Relationship"
        Me.gvColRelationship.Name = "gvColRelationship"
        Me.gvColRelationship.Visible = True
        Me.gvColRelationship.VisibleIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(40, 69)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl7.TabIndex = 24
        Me.LabelControl7.Text = "Regular Payment Amount:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(40, 141)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl10.TabIndex = 30
        Me.LabelControl10.Text = "Regular WDL Amount:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(40, 117)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl9.TabIndex = 28
        Me.LabelControl9.Text = "Regular WDL Date:"
        '
        'pFooter
        '
        Me.pFooter.Controls.Add(Me.BtnSave)
        Me.pFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pFooter.Location = New System.Drawing.Point(0, 510)
        Me.pFooter.Name = "pFooter"
        Me.pFooter.Size = New System.Drawing.Size(711, 60)
        Me.pFooter.TabIndex = 51
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(592, 11)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 23
        Me.BtnSave.Text = "Save"
        '
        'FormCALSAVOAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(711, 570)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.pFooter)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormCALSAVOAccount.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account CALSAVO"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRPDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRPDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRPAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtWDLAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWDLDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWDLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountCAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbClientCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbClientAddressCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRPMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbWDLMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbNetWorthMil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbTimeHorizon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbRiskAppetite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCashflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBankAccount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIncDistBankAcc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAccName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpAccRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpAccRegDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpInceptDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtpInceptDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbSignMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIndInsRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDistChannel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDormantAlert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEPFInvCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbBankAccount2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbIncDistBankAcc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPageAccDetails.ResumeLayout(False)
        Me.XtraTabPageAccDetails.PerformLayout()
        CType(Me.TxtOriAccCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkEPFFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkWholesaleFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCJointClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCJointClient.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewJoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkJointFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageOptional.ResumeLayout(False)
        Me.XtraTabPageOptional.PerformLayout()
        CType(Me.groupControlAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupControlAttachment.ResumeLayout(False)
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAttachmentDownload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBeneficial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBeneficial.ResumeLayout(False)
        CType(Me.GridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
