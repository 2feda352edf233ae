<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOTrailerComm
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LblEffDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtEffectiveDate = New DevExpress.XtraEditors.DateEdit()
        Me.LblFundComCat = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundComCat = New FendarenControls.FendarenLookUpEdit()
        Me.LblAgentComCat = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentComCat = New FendarenControls.FendarenLookUpEdit()
        Me.LblRank = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblTrailerComType = New DevExpress.XtraEditors.LabelControl()
        Me.CmbTrailerComType = New FendarenControls.FendarenLookUpEdit()
        Me.LblBaseFlag = New DevExpress.XtraEditors.LabelControl()
        Me.ChkBaseFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LblTrailerRate = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTrailerRate = New DevExpress.XtraEditors.TextEdit()
        Me.LblThreshold = New DevExpress.XtraEditors.LabelControl()
        Me.TxtThreshold = New DevExpress.XtraEditors.TextEdit()
        Me.LblThTrailerRate = New DevExpress.XtraEditors.LabelControl()
        Me.TxtThTrailerRate = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.GroupControl1.SuspendLayout()
        Me.PcHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1

        Me.GroupControl1.Controls.Add(Me.LblEffDate)
        Me.GroupControl1.Controls.Add(Me.dtEffectiveDate)
        Me.GroupControl1.Controls.Add(Me.LblFundComCat)
        Me.GroupControl1.Controls.Add(Me.CmbFundComCat)
        Me.GroupControl1.Controls.Add(Me.LblAgentComCat)
        Me.GroupControl1.Controls.Add(Me.CmbAgentComCat)
        Me.GroupControl1.Controls.Add(Me.LblRank)
        Me.GroupControl1.Controls.Add(Me.CmbRank)
        Me.GroupControl1.Controls.Add(Me.LblTrailerComType)
        Me.GroupControl1.Controls.Add(Me.CmbTrailerComType)
        Me.GroupControl1.Controls.Add(Me.LblBaseFlag)
        Me.GroupControl1.Controls.Add(Me.ChkBaseFlag)
        Me.GroupControl1.Controls.Add(Me.LblTrailerRate)
        Me.GroupControl1.Controls.Add(Me.TxtTrailerRate)
        Me.GroupControl1.Controls.Add(Me.LblThreshold)
        Me.GroupControl1.Controls.Add(Me.TxtThreshold)
        Me.GroupControl1.Controls.Add(Me.LblThTrailerRate)
        Me.GroupControl1.Controls.Add(Me.TxtThTrailerRate)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 42)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(499, 330)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Trailer Commission Details"
        '
        'LblEffDate
        '
        Me.LblEffDate.Location = New System.Drawing.Point(75, 39)
        Me.LblEffDate.Name = "LblEffDate"
        Me.LblEffDate.Size = New System.Drawing.Size(140, 13)
        Me.LblEffDate.TabIndex = 0
        Me.LblEffDate.Text = "Effective Date:"
        '
        'dtEffectiveDate
        '
        Me.dtEffectiveDate.Location = New System.Drawing.Point(228, 37)
        Me.dtEffectiveDate.Name = "dtEffectiveDate"
        Me.dtEffectiveDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEffectiveDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtEffectiveDate.Size = New System.Drawing.Size(150, 20)
        Me.dtEffectiveDate.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtEffectiveDate, ConditionValidationRule1)
        '
        'LblFundComCat
        '
        Me.LblFundComCat.Location = New System.Drawing.Point(75, 67)
        Me.LblFundComCat.Name = "LblFundComCat"
        Me.LblFundComCat.Size = New System.Drawing.Size(140, 13)
        Me.LblFundComCat.TabIndex = 2
        Me.LblFundComCat.Text = "Fund Comm. Category:"
        '
        'CmbFundComCat
        '
        Me.CmbFundComCat.Location = New System.Drawing.Point(228, 65)
        Me.CmbFundComCat.Name = "CmbFundComCat"
        Me.CmbFundComCat.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundComCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundComCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbFundComCat.Properties.NullText = ""
        Me.CmbFundComCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundComCat.Size = New System.Drawing.Size(150, 20)
        Me.CmbFundComCat.TabIndex = 3
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbFundComCat, ConditionValidationRule2)
        '
        'LblAgentComCat
        '
        Me.LblAgentComCat.Location = New System.Drawing.Point(75, 95)
        Me.LblAgentComCat.Name = "LblAgentComCat"
        Me.LblAgentComCat.Size = New System.Drawing.Size(140, 13)
        Me.LblAgentComCat.TabIndex = 4
        Me.LblAgentComCat.Text = "Agent Comm. Category:"
        '
        'CmbAgentComCat
        '
        Me.CmbAgentComCat.Location = New System.Drawing.Point(228, 93)
        Me.CmbAgentComCat.Name = "CmbAgentComCat"
        Me.CmbAgentComCat.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentComCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentComCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbAgentComCat.Properties.NullText = ""
        Me.CmbAgentComCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentComCat.Size = New System.Drawing.Size(150, 20)
        Me.CmbAgentComCat.TabIndex = 5
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbAgentComCat, ConditionValidationRule3)
        '
        'LblRank
        '
        Me.LblRank.Location = New System.Drawing.Point(75, 123)
        Me.LblRank.Name = "LblRank"
        Me.LblRank.Size = New System.Drawing.Size(140, 13)
        Me.LblRank.TabIndex = 6
        Me.LblRank.Text = "Rank:"
        '
        'CmbRank
        '
        Me.CmbRank.Location = New System.Drawing.Point(228, 121)
        Me.CmbRank.Name = "CmbRank"
        Me.CmbRank.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbRank.Properties.Appearance.Options.UseBackColor = True
        Me.CmbRank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRank.Properties.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.CmbRank.Size = New System.Drawing.Size(86, 20)
        Me.CmbRank.TabIndex = 7
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbRank, ConditionValidationRule4)
        '
        'LblTrailerComType
        '
        Me.LblTrailerComType.Location = New System.Drawing.Point(75, 151)
        Me.LblTrailerComType.Name = "LblTrailerComType"
        Me.LblTrailerComType.Size = New System.Drawing.Size(140, 13)
        Me.LblTrailerComType.TabIndex = 8
        Me.LblTrailerComType.Text = "Trailer Comm. Type:"
        '
        'CmbTrailerComType
        '
        Me.CmbTrailerComType.Location = New System.Drawing.Point(228, 149)
        Me.CmbTrailerComType.Name = "CmbTrailerComType"
        Me.CmbTrailerComType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbTrailerComType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbTrailerComType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbTrailerComType.Properties.NullText = ""
        Me.CmbTrailerComType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbTrailerComType.Size = New System.Drawing.Size(150, 20)
        Me.CmbTrailerComType.TabIndex = 9
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbTrailerComType, ConditionValidationRule5)
        '
        'LblBaseFlag
        '
        Me.LblBaseFlag.Location = New System.Drawing.Point(75, 179)
        Me.LblBaseFlag.Name = "LblBaseFlag"
        Me.LblBaseFlag.Size = New System.Drawing.Size(140, 13)
        Me.LblBaseFlag.TabIndex = 10
        Me.LblBaseFlag.Text = "Base Flag:"
        '
        'ChkBaseFlag
        '
        Me.ChkBaseFlag.Location = New System.Drawing.Point(228, 177)
        Me.ChkBaseFlag.Name = "ChkBaseFlag"
        Me.ChkBaseFlag.Properties.Caption = ""
        Me.ChkBaseFlag.Size = New System.Drawing.Size(86, 20)
        Me.ChkBaseFlag.TabIndex = 11
        '
        'LblTrailerRate
        '
        Me.LblTrailerRate.Location = New System.Drawing.Point(75, 207)
        Me.LblTrailerRate.Name = "LblTrailerRate"
        Me.LblTrailerRate.Size = New System.Drawing.Size(140, 13)
        Me.LblTrailerRate.TabIndex = 12
        Me.LblTrailerRate.Text = "Trailer Rate:"
        '
        'TxtTrailerRate
        '
        Me.TxtTrailerRate.Location = New System.Drawing.Point(228, 205)
        Me.TxtTrailerRate.Name = "TxtTrailerRate"
        Me.TxtTrailerRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTrailerRate.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTrailerRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtTrailerRate.Size = New System.Drawing.Size(86, 20)
        Me.TxtTrailerRate.TabIndex = 13
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtTrailerRate, ConditionValidationRule6)
        '
        'LblThreshold
        '
        Me.LblThreshold.Location = New System.Drawing.Point(75, 235)
        Me.LblThreshold.Name = "LblThreshold"
        Me.LblThreshold.Size = New System.Drawing.Size(140, 13)
        Me.LblThreshold.TabIndex = 14
        Me.LblThreshold.Text = "Threshold:"
        '
        'TxtThreshold
        '
        Me.TxtThreshold.Location = New System.Drawing.Point(228, 233)
        Me.TxtThreshold.Name = "TxtThreshold"
        Me.TxtThreshold.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtThreshold.Properties.Appearance.Options.UseBackColor = True
        Me.TxtThreshold.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtThreshold.Size = New System.Drawing.Size(86, 20)
        Me.TxtThreshold.TabIndex = 15
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtThreshold, ConditionValidationRule7)
        '
        'LblThTrailerRate
        '
        Me.LblThTrailerRate.Location = New System.Drawing.Point(75, 263)
        Me.LblThTrailerRate.Name = "LblThTrailerRate"
        Me.LblThTrailerRate.Size = New System.Drawing.Size(140, 13)
        Me.LblThTrailerRate.TabIndex = 16
        Me.LblThTrailerRate.Text = "Trailer Rate (Threshold):"
        '
        'TxtThTrailerRate
        '
        Me.TxtThTrailerRate.Location = New System.Drawing.Point(228, 261)
        Me.TxtThTrailerRate.Name = "TxtThTrailerRate"
        Me.TxtThTrailerRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtThTrailerRate.Properties.Appearance.Options.UseBackColor = True
        Me.TxtThTrailerRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtThTrailerRate.Size = New System.Drawing.Size(86, 20)
        Me.TxtThTrailerRate.TabIndex = 17
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtThTrailerRate, ConditionValidationRule8)
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(381, 293)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 18
        Me.BtnSave.Text = "Save"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(499, 42)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(193, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Trailer Commission CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(31, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(64, 38)
        Me.PicLogo.TabIndex = 0
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'FormCALSAVOTrailerComm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 389)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOTrailerComm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trailer Commission CALSAVO"
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblEffDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEffectiveDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblFundComCat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFundComCat As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblAgentComCat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentComCat As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblTrailerComType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbTrailerComType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblBaseFlag As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkBaseFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LblTrailerRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTrailerRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblThreshold As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtThreshold As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblThTrailerRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtThTrailerRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
