<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOHoliday
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPubHol = New DevExpress.XtraEditors.LabelControl()
        Me.lblComHol = New DevExpress.XtraEditors.LabelControl()
        Me.CPEPubHol = New DevExpress.XtraEditors.ColorPickEdit()
        Me.CPEComHol = New DevExpress.XtraEditors.ColorPickEdit()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbState = New FendarenControls.FendarenLookUpEdit()
        Me.CmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.cmbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblState = New DevExpress.XtraEditors.LabelControl()
        Me.lblCountry = New DevExpress.XtraEditors.LabelControl()
        Me.lblYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PnlDay = New System.Windows.Forms.Panel()
        Me.dvpHoliday = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CPEPubHol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPEComHol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dvpHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BtnDelete)
        Me.GroupControl1.Controls.Add(Me.BtnUpload)
        Me.GroupControl1.Controls.Add(Me.lblPubHol)
        Me.GroupControl1.Controls.Add(Me.lblComHol)
        Me.GroupControl1.Controls.Add(Me.CPEPubHol)
        Me.GroupControl1.Controls.Add(Me.CPEComHol)
        Me.GroupControl1.Controls.Add(Me.BtnSearch)
        Me.GroupControl1.Controls.Add(Me.CmbState)
        Me.GroupControl1.Controls.Add(Me.CmbCountry)
        Me.GroupControl1.Controls.Add(Me.cmbYear)
        Me.GroupControl1.Controls.Add(Me.lblState)
        Me.GroupControl1.Controls.Add(Me.lblCountry)
        Me.GroupControl1.Controls.Add(Me.lblYear)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(307, 669)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "UC Holiday"
        '
        'BtnDelete
        '
        Me.BtnDelete.ImageOptions.Image = My.Resources.Resources.Fendaren_Delete
        Me.BtnDelete.Location = New System.Drawing.Point(63, 530)
        Me.BtnDelete.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(171, 56)
        Me.BtnDelete.TabIndex = 6
        Me.BtnDelete.Text = "Delete"
        '
        'BtnUpload
        '
        Me.BtnUpload.ImageOptions.Image = My.Resources.Resources.Fendaren_Upload
        Me.BtnUpload.Location = New System.Drawing.Point(63, 455)
        Me.BtnUpload.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnUpload.Name = "BtnUpload"
        Me.BtnUpload.Size = New System.Drawing.Size(171, 56)
        Me.BtnUpload.TabIndex = 5
        Me.BtnUpload.Text = "Upload"
        '
        'lblPubHol
        '
        Me.lblPubHol.Location = New System.Drawing.Point(30, 306)
        Me.lblPubHol.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblPubHol.Name = "lblPubHol"
        Me.lblPubHol.Size = New System.Drawing.Size(111, 19)
        Me.lblPubHol.TabIndex = 21
        Me.lblPubHol.Text = "Public Holiday :"
        '
        'lblComHol
        '
        Me.lblComHol.Location = New System.Drawing.Point(30, 246)
        Me.lblComHol.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblComHol.Name = "lblComHol"
        Me.lblComHol.Size = New System.Drawing.Size(134, 19)
        Me.lblComHol.TabIndex = 20
        Me.lblComHol.Text = "Common Holiday :"
        '
        'CPEPubHol
        '
        Me.CPEPubHol.EditValue = System.Drawing.Color.CornflowerBlue
        Me.CPEPubHol.Location = New System.Drawing.Point(195, 303)
        Me.CPEPubHol.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CPEPubHol.Name = "CPEPubHol"
        Me.CPEPubHol.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.CPEPubHol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CPEPubHol.Properties.ColorAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CPEPubHol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CPEPubHol.Size = New System.Drawing.Size(81, 26)
        Me.CPEPubHol.TabIndex = 0
        '
        'CPEComHol
        '
        Me.CPEComHol.EditValue = System.Drawing.Color.Red
        Me.CPEComHol.Location = New System.Drawing.Point(195, 242)
        Me.CPEComHol.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CPEComHol.Name = "CPEComHol"
        Me.CPEComHol.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.CPEComHol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CPEComHol.Properties.ColorAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CPEComHol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CPEComHol.Size = New System.Drawing.Size(81, 26)
        Me.CPEComHol.TabIndex = 0
        '
        'BtnSearch
        '
        Me.BtnSearch.ImageOptions.Image = My.Resources.Resources.Fendaren_Search
        Me.BtnSearch.Location = New System.Drawing.Point(63, 384)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(171, 56)
        Me.BtnSearch.TabIndex = 4
        Me.BtnSearch.Text = "Show"
        '
        'CmbState
        '
        Me.CmbState.Location = New System.Drawing.Point(135, 182)
        Me.CmbState.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CmbState.Name = "CmbState"
        Me.CmbState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbState.Properties.Appearance.Options.UseBackColor = True
        Me.CmbState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbState.Properties.DropDownRows = 8
        Me.CmbState.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbState.Properties.HotTrackItems = False
        Me.CmbState.Properties.NullText = ""
        Me.CmbState.Properties.PopupWidth = 450
        Me.CmbState.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbState.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbState.Size = New System.Drawing.Size(141, 26)
        ToolTipTitleItem3.Text = "Country"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Choose a Country"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.CmbState.SuperTip = SuperToolTip3
        Me.CmbState.TabIndex = 3
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpHoliday.SetValidationRule(Me.CmbState, ConditionValidationRule3)
        '
        'CmbCountry
        '
        Me.CmbCountry.Location = New System.Drawing.Point(135, 121)
        Me.CmbCountry.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCountry.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCountry.Properties.DropDownRows = 8
        Me.CmbCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbCountry.Properties.HotTrackItems = False
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Properties.PopupWidth = 450
        Me.CmbCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountry.Size = New System.Drawing.Size(141, 26)
        ToolTipTitleItem4.Text = "Country"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Choose a Country"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.CmbCountry.SuperTip = SuperToolTip4
        Me.CmbCountry.TabIndex = 2
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpHoliday.SetValidationRule(Me.CmbCountry, ConditionValidationRule4)
        '
        'cmbYear
        '
        Me.cmbYear.Location = New System.Drawing.Point(135, 61)
        Me.cmbYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbYear.Properties.Appearance.Options.UseBackColor = True
        Me.cmbYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYear.Size = New System.Drawing.Size(141, 26)
        Me.cmbYear.TabIndex = 1
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpHoliday.SetValidationRule(Me.cmbYear, ConditionValidationRule5)
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(30, 185)
        Me.lblState.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(46, 19)
        Me.lblState.TabIndex = 2
        Me.lblState.Text = "State :"
        '
        'lblCountry
        '
        Me.lblCountry.Location = New System.Drawing.Point(30, 125)
        Me.lblCountry.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(67, 19)
        Me.lblCountry.TabIndex = 1
        Me.lblCountry.Text = "Country :"
        '
        'lblYear
        '
        Me.lblYear.Location = New System.Drawing.Point(30, 64)
        Me.lblYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(43, 19)
        Me.lblYear.TabIndex = 0
        Me.lblYear.Text = "Year :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PnlDay)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(307, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1201, 669)
        Me.PanelControl1.TabIndex = 0
        '
        'PnlDay
        '
        Me.PnlDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDay.Location = New System.Drawing.Point(2, 2)
        Me.PnlDay.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PnlDay.Name = "PnlDay"
        Me.PnlDay.Size = New System.Drawing.Size(1197, 665)
        Me.PnlDay.TabIndex = 0
        '
        'UcHomeCALSAVOHoliday
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "UcHomeCALSAVOHoliday"
        Me.Size = New System.Drawing.Size(1508, 669)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CPEPubHol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPEComHol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.dvpHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbYear As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dvpHoliday As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents CmbCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents CmbState As FendarenControls.FendarenLookUpEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PnlDay As Panel
    Friend WithEvents CPEComHol As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents CPEPubHol As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents lblPubHol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblComHol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpload As DevExpress.XtraEditors.SimpleButton
End Class
