Partial Class UcHomeFundSwitch
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundFrom = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpSettleDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditUnitFrom = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditValueFrom = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundTo = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpValueDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpSettleDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditUnitTo = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditSwitchFee = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditSwitchFeeGST = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditUpFrontChrg = New DevExpress.XtraEditors.CalcEdit()
        Me.LblTransMode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTransMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblSwitchID = New DevExpress.XtraEditors.LabelControl()
        Me.ceSwitchAll = New DevExpress.XtraEditors.CheckEdit()
        Me.LblAvailableUnit = New DevExpress.XtraEditors.LabelControl()
        Me.LblAvailableValue = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListBreachDetails = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEditSelection = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSwitchLimit = New DevExpress.XtraEditors.TextEdit()
        Me.GridControlFundSwitch = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFundSwitch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.pHeader.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControlFundSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFundSwitch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1000, 53)
        Me.pHeader.TabIndex = 0
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(43, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 2
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(107, 28)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(220, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Switch units from one fund to another"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(107, 4)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(160, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Fund Switch"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 53)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1000, 667)
        Me.SplitContainerControl1.SplitterPosition = 360
        Me.SplitContainerControl1.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dtpAccDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.CmbAccCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.CmbAgentCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.cmbFundFrom)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.dtpValueDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.dtpSettleDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.CalcEditUnitFrom)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.CalcEditValueFrom)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.CmbFundTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.dtpAccDateTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.dtpValueDateTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.dtpSettleDateTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.CalcEditUnitTo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.CalcEditSwitchFee)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.CalcEditSwitchFeeGST)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.CalcEditUpFrontChrg)
        Me.GroupControl1.Controls.Add(Me.LblTransMode)
        Me.GroupControl1.Controls.Add(Me.cmbTransMode)
        Me.GroupControl1.Controls.Add(Me.LblSwitchID)
        Me.GroupControl1.Controls.Add(Me.ceSwitchAll)
        Me.GroupControl1.Controls.Add(Me.LblAvailableUnit)
        Me.GroupControl1.Controls.Add(Me.LblAvailableValue)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Controls.Add(Me.btnReset)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Switch"
        '
        'LblSwitchID
        '
        Me.LblSwitchID.Location = New System.Drawing.Point(250, 32)
        Me.LblSwitchID.Name = "LblSwitchID"
        Me.LblSwitchID.Size = New System.Drawing.Size(90, 13)
        Me.LblSwitchID.TabIndex = 40
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 33)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl2.Text = "Acc Date :"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.Location = New System.Drawing.Point(120, 30)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpAccDate.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(10, 59)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl5.Text = "Account :"
        '
        'CmbAccCode
        '
        Me.CmbAccCode.Location = New System.Drawing.Point(120, 56)
        Me.CmbAccCode.Name = "CmbAccCode"
        Me.CmbAccCode.Size = New System.Drawing.Size(220, 20)
        Me.CmbAccCode.TabIndex = 2
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(10, 85)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl11.Text = "Agent :"
        '
        'CmbAgentCode
        '
        Me.CmbAgentCode.Location = New System.Drawing.Point(120, 82)
        Me.CmbAgentCode.Name = "CmbAgentCode"
        Me.CmbAgentCode.Size = New System.Drawing.Size(220, 20)
        Me.CmbAgentCode.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 111)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl4.Text = "Fund From :"
        '
        'cmbFundFrom
        '
        Me.cmbFundFrom.Location = New System.Drawing.Point(120, 108)
        Me.cmbFundFrom.Name = "cmbFundFrom"
        Me.cmbFundFrom.Size = New System.Drawing.Size(220, 20)
        Me.cmbFundFrom.TabIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(10, 137)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl7.Text = "Value Date :"
        '
        'dtpValueDate
        '
        Me.dtpValueDate.Location = New System.Drawing.Point(120, 134)
        Me.dtpValueDate.Name = "dtpValueDate"
        Me.dtpValueDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpValueDate.TabIndex = 5
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(10, 163)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl15.Text = "Settle Date :"
        '
        'dtpSettleDate
        '
        Me.dtpSettleDate.Location = New System.Drawing.Point(120, 160)
        Me.dtpSettleDate.Name = "dtpSettleDate"
        Me.dtpSettleDate.Size = New System.Drawing.Size(120, 20)
        Me.dtpSettleDate.TabIndex = 6
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(10, 189)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl9.Text = "Units From :"
        '
        'CalcEditUnitFrom
        '
        Me.CalcEditUnitFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditUnitFrom.Location = New System.Drawing.Point(120, 186)
        Me.CalcEditUnitFrom.Name = "CalcEditUnitFrom"
        Me.CalcEditUnitFrom.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditUnitFrom.TabIndex = 7
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(10, 215)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl8.Text = "Value From :"
        '
        'CalcEditValueFrom
        '
        Me.CalcEditValueFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValueFrom.Location = New System.Drawing.Point(120, 212)
        Me.CalcEditValueFrom.Name = "CalcEditValueFrom"
        Me.CalcEditValueFrom.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditValueFrom.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(10, 281)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl6.Text = "Fund To :"
        '
        'CmbFundTo
        '
        Me.CmbFundTo.Location = New System.Drawing.Point(120, 278)
        Me.CmbFundTo.Name = "CmbFundTo"
        Me.CmbFundTo.Size = New System.Drawing.Size(220, 20)
        Me.CmbFundTo.TabIndex = 9
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(10, 307)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl14.Text = "Acc Date To :"
        '
        'dtpAccDateTo
        '
        Me.dtpAccDateTo.Location = New System.Drawing.Point(120, 304)
        Me.dtpAccDateTo.Name = "dtpAccDateTo"
        Me.dtpAccDateTo.Size = New System.Drawing.Size(120, 20)
        Me.dtpAccDateTo.TabIndex = 10
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(10, 333)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl13.Text = "Value Date To :"
        '
        'dtpValueDateTo
        '
        Me.dtpValueDateTo.Location = New System.Drawing.Point(120, 330)
        Me.dtpValueDateTo.Name = "dtpValueDateTo"
        Me.dtpValueDateTo.Size = New System.Drawing.Size(120, 20)
        Me.dtpValueDateTo.TabIndex = 11
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(10, 359)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl16.Text = "Settle Date To :"
        '
        'dtpSettleDateTo
        '
        Me.dtpSettleDateTo.Location = New System.Drawing.Point(120, 356)
        Me.dtpSettleDateTo.Name = "dtpSettleDateTo"
        Me.dtpSettleDateTo.Size = New System.Drawing.Size(120, 20)
        Me.dtpSettleDateTo.TabIndex = 12
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(10, 385)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl10.Text = "Units To :"
        '
        'CalcEditUnitTo
        '
        Me.CalcEditUnitTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditUnitTo.Location = New System.Drawing.Point(120, 382)
        Me.CalcEditUnitTo.Name = "CalcEditUnitTo"
        Me.CalcEditUnitTo.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditUnitTo.TabIndex = 13
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(10, 411)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl3.Text = "Switch Fee :"
        '
        'CalcEditSwitchFee
        '
        Me.CalcEditSwitchFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditSwitchFee.Location = New System.Drawing.Point(120, 408)
        Me.CalcEditSwitchFee.Name = "CalcEditSwitchFee"
        Me.CalcEditSwitchFee.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditSwitchFee.TabIndex = 14
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(10, 437)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl18.Text = "Switch Fee GST :"
        '
        'CalcEditSwitchFeeGST
        '
        Me.CalcEditSwitchFeeGST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditSwitchFeeGST.Location = New System.Drawing.Point(120, 434)
        Me.CalcEditSwitchFeeGST.Name = "CalcEditSwitchFeeGST"
        Me.CalcEditSwitchFeeGST.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditSwitchFeeGST.TabIndex = 15
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(10, 463)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl17.Text = "Upfront Charge :"
        '
        'CalcEditUpFrontChrg
        '
        Me.CalcEditUpFrontChrg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditUpFrontChrg.Location = New System.Drawing.Point(120, 460)
        Me.CalcEditUpFrontChrg.Name = "CalcEditUpFrontChrg"
        Me.CalcEditUpFrontChrg.Size = New System.Drawing.Size(120, 20)
        Me.CalcEditUpFrontChrg.TabIndex = 16
        '
        'LblTransMode
        '
        Me.LblTransMode.Location = New System.Drawing.Point(10, 489)
        Me.LblTransMode.Name = "LblTransMode"
        Me.LblTransMode.Size = New System.Drawing.Size(100, 13)
        Me.LblTransMode.Text = "Transaction Mode :"
        '
        'cmbTransMode
        '
        Me.cmbTransMode.Properties.Items.AddRange(New Object() {"Online", "Offline"})
        Me.cmbTransMode.Location = New System.Drawing.Point(120, 486)
        Me.cmbTransMode.Name = "cmbTransMode"
        Me.cmbTransMode.Size = New System.Drawing.Size(120, 20)
        Me.cmbTransMode.TabIndex = 17
        '
        'ceSwitchAll
        '
        Me.ceSwitchAll.Location = New System.Drawing.Point(250, 186)
        Me.ceSwitchAll.Name = "ceSwitchAll"
        Me.ceSwitchAll.Properties.Caption = "Switch All"
        Me.ceSwitchAll.Size = New System.Drawing.Size(90, 20)
        Me.ceSwitchAll.TabIndex = 41
        '
        'LblAvailableUnit
        '
        Me.LblAvailableUnit.Location = New System.Drawing.Point(120, 238)
        Me.LblAvailableUnit.Name = "LblAvailableUnit"
        Me.LblAvailableUnit.Size = New System.Drawing.Size(220, 13)
        Me.LblAvailableUnit.Visible = False
        '
        'LblAvailableValue
        '
        Me.LblAvailableValue.Location = New System.Drawing.Point(120, 256)
        Me.LblAvailableValue.Name = "LblAvailableValue"
        Me.LblAvailableValue.Size = New System.Drawing.Size(220, 13)
        Me.LblAvailableValue.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(120, 522)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 28)
        Me.BtnSave.TabIndex = 42
        Me.BtnSave.Text = "Save"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(230, 522)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(100, 28)
        Me.btnReset.TabIndex = 43
        Me.btnReset.Text = "Reset"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.ListBreachDetails)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(360, 110)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Compliance Breaches"
        '
        'ListBreachDetails
        '
        Me.ListBreachDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBreachDetails.Name = "ListBreachDetails"
        Me.ListBreachDetails.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridControlFundSwitch)
        Me.GroupControl2.Controls.Add(Me.PanelControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Switches"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEditSelection)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TxtSwitchLimit)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(630, 34)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.Text = "Status :"
        '
        'ComboBoxEditSelection
        '
        Me.ComboBoxEditSelection.Location = New System.Drawing.Point(60, 7)
        Me.ComboBoxEditSelection.Name = "ComboBoxEditSelection"
        Me.ComboBoxEditSelection.Properties.Items.AddRange(New Object() {"All", "N - New", "A - Approved", "X - Rejected", "U - Processed"})
        Me.ComboBoxEditSelection.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEditSelection.Size = New System.Drawing.Size(130, 20)
        Me.ComboBoxEditSelection.TabIndex = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(210, 10)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl12.Text = "Switch Limit :"
        '
        'TxtSwitchLimit
        '
        Me.TxtSwitchLimit.Location = New System.Drawing.Point(290, 7)
        Me.TxtSwitchLimit.Name = "TxtSwitchLimit"
        Me.TxtSwitchLimit.Properties.ReadOnly = True
        Me.TxtSwitchLimit.Size = New System.Drawing.Size(60, 20)
        Me.TxtSwitchLimit.TabIndex = 1
        '
        'GridControlFundSwitch
        '
        Me.GridControlFundSwitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlFundSwitch.MainView = Me.GridViewFundSwitch
        Me.GridControlFundSwitch.Name = "GridControlFundSwitch"
        Me.GridControlFundSwitch.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControlFundSwitch.TabIndex = 1
        Me.GridControlFundSwitch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFundSwitch})
        '
        'GridViewFundSwitch
        '
        Me.GridViewFundSwitch.GridControl = Me.GridControlFundSwitch
        Me.GridViewFundSwitch.Name = "GridViewFundSwitch"
        Me.GridViewFundSwitch.OptionsBehavior.Editable = False
        Me.GridViewFundSwitch.OptionsView.ColumnAutoWidth = False
        Me.GridViewFundSwitch.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'UcHomeFundSwitch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeFundSwitch"
        Me.Size = New System.Drawing.Size(1000, 720)
        Me.pHeader.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControlFundSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFundSwitch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
