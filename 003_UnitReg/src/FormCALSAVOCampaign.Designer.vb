<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOCampaign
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOCampaign))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LblCommissionRate = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCommissionRate = New DevExpress.XtraEditors.TextEdit()
        Me.LblUpfrontRate = New DevExpress.XtraEditors.LabelControl()
        Me.TxtUpfrontRate = New DevExpress.XtraEditors.TextEdit()
        Me.CmbFundCom = New RiskkControls.RiskkLookUpEdit()
        Me.LblFundComCategory = New DevExpress.XtraEditors.LabelControl()
        Me.LblAgentComCategory = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCom = New RiskkControls.RiskkLookUpEdit()
        Me.LblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.CmbAccountCat = New RiskkControls.RiskkLookUpEdit()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtCommissionRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtUpfrontRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountCat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LblCommissionRate)
        Me.GroupControl1.Controls.Add(Me.TxtCommissionRate)
        Me.GroupControl1.Controls.Add(Me.LblUpfrontRate)
        Me.GroupControl1.Controls.Add(Me.TxtUpfrontRate)
        Me.GroupControl1.Controls.Add(Me.CmbFundCom)
        Me.GroupControl1.Controls.Add(Me.LblFundComCategory)
        Me.GroupControl1.Controls.Add(Me.LblAgentComCategory)
        Me.GroupControl1.Controls.Add(Me.CmbAgentCom)
        Me.GroupControl1.Controls.Add(Me.LblEndDate)
        Me.GroupControl1.Controls.Add(Me.dtEndDate)
        Me.GroupControl1.Controls.Add(Me.LblStartDate)
        Me.GroupControl1.Controls.Add(Me.dtStartDate)
        Me.GroupControl1.Controls.Add(Me.CmbAccountCat)
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(582, 398)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Campaign Details"
        '
        'LblCommissionRate
        '
        Me.LblCommissionRate.Location = New System.Drawing.Point(75, 252)
        Me.LblCommissionRate.Name = "LblCommissionRate"
        Me.LblCommissionRate.Size = New System.Drawing.Size(104, 16)
        Me.LblCommissionRate.TabIndex = 23
        Me.LblCommissionRate.Text = "Commission Rate:"
        '
        'TxtCommissionRate
        '
        Me.TxtCommissionRate.Location = New System.Drawing.Point(261, 249)
        Me.TxtCommissionRate.Name = "TxtCommissionRate"
        Me.TxtCommissionRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCommissionRate.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCommissionRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtCommissionRate.Size = New System.Drawing.Size(100, 22)
        Me.TxtCommissionRate.TabIndex = 8
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCommissionRate, ConditionValidationRule1)
        '
        'LblUpfrontRate
        '
        Me.LblUpfrontRate.Location = New System.Drawing.Point(75, 224)
        Me.LblUpfrontRate.Name = "LblUpfrontRate"
        Me.LblUpfrontRate.Size = New System.Drawing.Size(77, 16)
        Me.LblUpfrontRate.TabIndex = 21
        Me.LblUpfrontRate.Text = "Upfront Rate:"
        '
        'TxtUpfrontRate
        '
        Me.TxtUpfrontRate.Location = New System.Drawing.Point(261, 221)
        Me.TxtUpfrontRate.Name = "TxtUpfrontRate"
        Me.TxtUpfrontRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtUpfrontRate.Properties.Appearance.Options.UseBackColor = True
        Me.TxtUpfrontRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtUpfrontRate.Size = New System.Drawing.Size(100, 22)
        Me.TxtUpfrontRate.TabIndex = 7
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtUpfrontRate, ConditionValidationRule2)
        '
        'CmbFundCom
        '
        Me.CmbFundCom.Location = New System.Drawing.Point(261, 162)
        Me.CmbFundCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCom.Name = "CmbFundCom"
        Me.CmbFundCom.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCom.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.CmbFundCom.Properties.DropDownRows = 8
        Me.CmbFundCom.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCom.Properties.HotTrackItems = False
        Me.CmbFundCom.Properties.NullText = ""
        Me.CmbFundCom.Properties.PopupWidth = 350
        Me.CmbFundCom.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbFundCom.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbFundCom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCom.Size = New System.Drawing.Size(175, 22)
        Me.CmbFundCom.TabIndex = 5
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundCom, ConditionValidationRule3)
        '
        'LblFundComCategory
        '
        Me.LblFundComCategory.Location = New System.Drawing.Point(75, 165)
        Me.LblFundComCategory.Name = "LblFundComCategory"
        Me.LblFundComCategory.Size = New System.Drawing.Size(161, 16)
        Me.LblFundComCategory.TabIndex = 18
        Me.LblFundComCategory.Text = "Fund Commission Category:"
        '
        'LblAgentComCategory
        '
        Me.LblAgentComCategory.Location = New System.Drawing.Point(75, 135)
        Me.LblAgentComCategory.Name = "LblAgentComCategory"
        Me.LblAgentComCategory.Size = New System.Drawing.Size(166, 16)
        Me.LblAgentComCategory.TabIndex = 17
        Me.LblAgentComCategory.Text = "Agent Commission Category:"
        '
        'CmbAgentCom
        '
        Me.CmbAgentCom.Location = New System.Drawing.Point(261, 132)
        Me.CmbAgentCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCom.Name = "CmbAgentCom"
        Me.CmbAgentCom.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentCom.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.CmbAgentCom.Properties.DropDownRows = 8
        Me.CmbAgentCom.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentCom.Properties.HotTrackItems = False
        Me.CmbAgentCom.Properties.NullText = ""
        Me.CmbAgentCom.Properties.PopupWidth = 350
        Me.CmbAgentCom.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbAgentCom.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbAgentCom.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCom.Size = New System.Drawing.Size(175, 22)
        Me.CmbAgentCom.TabIndex = 4
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAgentCom, ConditionValidationRule4)
        '
        'LblEndDate
        '
        Me.LblEndDate.Location = New System.Drawing.Point(75, 106)
        Me.LblEndDate.Name = "LblEndDate"
        Me.LblEndDate.Size = New System.Drawing.Size(56, 16)
        Me.LblEndDate.TabIndex = 13
        Me.LblEndDate.Text = "End Date:"
        '
        'dtEndDate
        '
        Me.dtEndDate.EditValue = Nothing
        Me.dtEndDate.Location = New System.Drawing.Point(261, 103)
        Me.dtEndDate.Name = "dtEndDate"
        Me.dtEndDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtEndDate.Size = New System.Drawing.Size(100, 22)
        Me.dtEndDate.TabIndex = 3
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtEndDate, ConditionValidationRule5)
        '
        'LblStartDate
        '
        Me.LblStartDate.Location = New System.Drawing.Point(75, 78)
        Me.LblStartDate.Name = "LblStartDate"
        Me.LblStartDate.Size = New System.Drawing.Size(63, 16)
        Me.LblStartDate.TabIndex = 11
        Me.LblStartDate.Text = "Start Date:"
        '
        'dtStartDate
        '
        Me.dtStartDate.EditValue = Nothing
        Me.dtStartDate.Location = New System.Drawing.Point(261, 75)
        Me.dtStartDate.Name = "dtStartDate"
        Me.dtStartDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dtStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtStartDate.Size = New System.Drawing.Size(100, 22)
        Me.dtStartDate.TabIndex = 2
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtStartDate, ConditionValidationRule6)
        '
        'CmbAccountCat
        '
        Me.CmbAccountCat.Location = New System.Drawing.Point(261, 192)
        Me.CmbAccountCat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccountCat.Name = "CmbAccountCat"
        Me.CmbAccountCat.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAccountCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAccountCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.CmbAccountCat.Properties.DropDownRows = 8
        Me.CmbAccountCat.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAccountCat.Properties.HotTrackItems = False
        Me.CmbAccountCat.Properties.NullText = ""
        Me.CmbAccountCat.Properties.PopupWidth = 350
        Me.CmbAccountCat.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbAccountCat.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.CmbAccountCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAccountCat.Size = New System.Drawing.Size(175, 22)
        Me.CmbAccountCat.TabIndex = 6
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAccountCat, ConditionValidationRule7)
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(261, 47)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Size = New System.Drawing.Size(150, 22)
        Me.TxtCode.TabIndex = 1
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule8)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(75, 50)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(95, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Campaign Code:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(75, 195)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(105, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Account Category:"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(444, 346)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        Me.BtnSave.TabIndex = 9
        Me.BtnSave.Text = "Save"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(582, 80)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(125, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Campaign CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(36, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(75, 75)
        Me.PicLogo.TabIndex = 0
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormCALSAVOCampaign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 478)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormCALSAVOCampaign.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOCampaign"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Campaign CALSAVO"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtCommissionRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtUpfrontRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountCat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents CmbAccountCat As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblAgentComCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentCom As RiskkControls.RiskkLookUpEdit
    Friend WithEvents CmbFundCom As RiskkControls.RiskkLookUpEdit
    Friend WithEvents LblFundComCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCommissionRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCommissionRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblUpfrontRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtUpfrontRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
