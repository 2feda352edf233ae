<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOAgentFundTrailer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOAgentFundTrailer))
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtTrailerRate2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTrailerRate1 = New DevExpress.XtraEditors.TextEdit()
        Me.LblTrailerRate1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentGroupCode = New FendarenControls.FendarenLookUpEdit()
        Me.LblAgentGroupCode = New DevExpress.XtraEditors.LabelControl()
        Me.dvpAgentFundTrailer = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtTrailerRate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTrailerRate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentGroupCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpAgentFundTrailer, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PcHeader.Size = New System.Drawing.Size(566, 80)
        Me.PcHeader.TabIndex = 20
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(190, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Agent Fund Trailer CALSAVO"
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Controls.Add(Me.TxtTrailerRate2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TxtTrailerRate1)
        Me.GroupControl1.Controls.Add(Me.LblTrailerRate1)
        Me.GroupControl1.Controls.Add(Me.CmbFundCode)
        Me.GroupControl1.Controls.Add(Me.LblFundCode)
        Me.GroupControl1.Controls.Add(Me.CmbAgentGroupCode)
        Me.GroupControl1.Controls.Add(Me.LblAgentGroupCode)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(566, 264)
        Me.GroupControl1.TabIndex = 21
        Me.GroupControl1.Text = "Agent Fund Trailer CALSAVO Details"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(425, 208)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        Me.BtnSave.TabIndex = 16
        Me.BtnSave.Text = "Save"
        '
        'TxtTrailerRate2
        '
        Me.TxtTrailerRate2.Location = New System.Drawing.Point(267, 157)
        Me.TxtTrailerRate2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTrailerRate2.Name = "TxtTrailerRate2"
        Me.TxtTrailerRate2.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTrailerRate2.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTrailerRate2.Properties.MaxLength = 9
        Me.TxtTrailerRate2.Size = New System.Drawing.Size(150, 22)
        Me.TxtTrailerRate2.TabIndex = 15
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpAgentFundTrailer.SetValidationRule(Me.TxtTrailerRate2, ConditionValidationRule1)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(100, 160)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Trailer Rate 2:"
        '
        'TxtTrailerRate1
        '
        Me.TxtTrailerRate1.Location = New System.Drawing.Point(267, 125)
        Me.TxtTrailerRate1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTrailerRate1.Name = "TxtTrailerRate1"
        Me.TxtTrailerRate1.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTrailerRate1.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTrailerRate1.Properties.MaxLength = 9
        Me.TxtTrailerRate1.Size = New System.Drawing.Size(150, 22)
        Me.TxtTrailerRate1.TabIndex = 13
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpAgentFundTrailer.SetValidationRule(Me.TxtTrailerRate1, ConditionValidationRule2)
        '
        'LblTrailerRate1
        '
        Me.LblTrailerRate1.Location = New System.Drawing.Point(100, 128)
        Me.LblTrailerRate1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTrailerRate1.Name = "LblTrailerRate1"
        Me.LblTrailerRate1.Size = New System.Drawing.Size(84, 16)
        Me.LblTrailerRate1.TabIndex = 12
        Me.LblTrailerRate1.Text = "Trailer Rate 1:"
        '
        'CmbFundCode
        '
        Me.CmbFundCode.Location = New System.Drawing.Point(267, 92)
        Me.CmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCode.Name = "CmbFundCode"
        Me.CmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbFundCode.Properties.DropDownRows = 8
        Me.CmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbFundCode.Properties.HotTrackItems = False
        Me.CmbFundCode.Properties.NullText = ""
        Me.CmbFundCode.Properties.PopupWidth = 350
        Me.CmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCode.Size = New System.Drawing.Size(181, 22)
        Me.CmbFundCode.TabIndex = 11
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpAgentFundTrailer.SetValidationRule(Me.CmbFundCode, ConditionValidationRule3)
        '
        'LblFundCode
        '
        Me.LblFundCode.Location = New System.Drawing.Point(102, 95)
        Me.LblFundCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFundCode.Name = "LblFundCode"
        Me.LblFundCode.Size = New System.Drawing.Size(66, 16)
        Me.LblFundCode.TabIndex = 10
        Me.LblFundCode.Text = "Fund Code:"
        '
        'CmbAgentGroupCode
        '
        Me.CmbAgentGroupCode.Location = New System.Drawing.Point(267, 58)
        Me.CmbAgentGroupCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentGroupCode.Name = "CmbAgentGroupCode"
        Me.CmbAgentGroupCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentGroupCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentGroupCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.CmbAgentGroupCode.Properties.DropDownRows = 8
        Me.CmbAgentGroupCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentGroupCode.Properties.HotTrackItems = False
        Me.CmbAgentGroupCode.Properties.NullText = ""
        Me.CmbAgentGroupCode.Properties.PopupWidth = 350
        Me.CmbAgentGroupCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbAgentGroupCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.CmbAgentGroupCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentGroupCode.Size = New System.Drawing.Size(181, 22)
        Me.CmbAgentGroupCode.TabIndex = 9
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpAgentFundTrailer.SetValidationRule(Me.CmbAgentGroupCode, ConditionValidationRule4)
        '
        'LblAgentGroupCode
        '
        Me.LblAgentGroupCode.Location = New System.Drawing.Point(102, 61)
        Me.LblAgentGroupCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblAgentGroupCode.Name = "LblAgentGroupCode"
        Me.LblAgentGroupCode.Size = New System.Drawing.Size(109, 16)
        Me.LblAgentGroupCode.TabIndex = 8
        Me.LblAgentGroupCode.Text = "Agent Group Code:"
        '
        'FormCALSAVOAgentFundTrailer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 344)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOAgentFundTrailer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agent Fund Trailer"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtTrailerRate2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTrailerRate1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentGroupCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpAgentFundTrailer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblAgentGroupCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentGroupCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblTrailerRate1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTrailerRate1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtTrailerRate2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dvpAgentFundTrailer As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
