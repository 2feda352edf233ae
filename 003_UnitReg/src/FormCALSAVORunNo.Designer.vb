<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCALSAVORunNo
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVORunNo))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkResetByMonth = New DevExpress.XtraEditors.CheckEdit()
        Me.chkResetByYear = New DevExpress.XtraEditors.CheckEdit()
        Me.LblResetByYear = New DevExpress.XtraEditors.LabelControl()
        Me.LblNoOfYear = New DevExpress.XtraEditors.LabelControl()
        Me.TxtNoOfYear = New DevExpress.XtraEditors.TextEdit()
        Me.LblLength = New DevExpress.XtraEditors.LabelControl()
        Me.TxtLength = New DevExpress.XtraEditors.TextEdit()
        Me.LblCurRunNo = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCurRunNo = New DevExpress.XtraEditors.TextEdit()
        Me.LblFinMth = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFinMth = New DevExpress.XtraEditors.TextEdit()
        Me.LblFinYear = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFinYear = New DevExpress.XtraEditors.TextEdit()
        Me.LblSeparator = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSeparator = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkResetByMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkResetByYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtNoOfYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCurRunNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFinMth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFinYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSeparator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.chkResetByMonth)
        Me.GroupControl1.Controls.Add(Me.chkResetByYear)
        Me.GroupControl1.Controls.Add(Me.LblResetByYear)
        Me.GroupControl1.Controls.Add(Me.LblNoOfYear)
        Me.GroupControl1.Controls.Add(Me.TxtNoOfYear)
        Me.GroupControl1.Controls.Add(Me.LblLength)
        Me.GroupControl1.Controls.Add(Me.TxtLength)
        Me.GroupControl1.Controls.Add(Me.LblCurRunNo)
        Me.GroupControl1.Controls.Add(Me.TxtCurRunNo)
        Me.GroupControl1.Controls.Add(Me.LblFinMth)
        Me.GroupControl1.Controls.Add(Me.TxtFinMth)
        Me.GroupControl1.Controls.Add(Me.LblFinYear)
        Me.GroupControl1.Controls.Add(Me.TxtFinYear)
        Me.GroupControl1.Controls.Add(Me.LblSeparator)
        Me.GroupControl1.Controls.Add(Me.TxtSeparator)
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtDesc)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 65)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(499, 303)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Running Number Details"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(64, 245)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl1.TabIndex = 25
        Me.LabelControl1.Text = "Reset By Month:"
        '
        'chkResetByMonth
        '
        Me.chkResetByMonth.Location = New System.Drawing.Point(194, 242)
        Me.chkResetByMonth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkResetByMonth.Name = "chkResetByMonth"
        Me.chkResetByMonth.Properties.Caption = ""
        Me.chkResetByMonth.Size = New System.Drawing.Size(64, 19)
        Me.chkResetByMonth.TabIndex = 24
        '
        'chkResetByYear
        '
        Me.chkResetByYear.Location = New System.Drawing.Point(194, 220)
        Me.chkResetByYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkResetByYear.Name = "chkResetByYear"
        Me.chkResetByYear.Properties.Caption = ""
        Me.chkResetByYear.Size = New System.Drawing.Size(64, 19)
        Me.chkResetByYear.TabIndex = 23
        '
        'LblResetByYear
        '
        Me.LblResetByYear.Location = New System.Drawing.Point(64, 223)
        Me.LblResetByYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblResetByYear.Name = "LblResetByYear"
        Me.LblResetByYear.Size = New System.Drawing.Size(72, 13)
        Me.LblResetByYear.TabIndex = 22
        Me.LblResetByYear.Text = "Reset By Year:"
        '
        'LblNoOfYear
        '
        Me.LblNoOfYear.Location = New System.Drawing.Point(64, 200)
        Me.LblNoOfYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblNoOfYear.Name = "LblNoOfYear"
        Me.LblNoOfYear.Size = New System.Drawing.Size(81, 13)
        Me.LblNoOfYear.TabIndex = 21
        Me.LblNoOfYear.Text = "Number Of Year:"
        '
        'TxtNoOfYear
        '
        Me.TxtNoOfYear.Location = New System.Drawing.Point(195, 197)
        Me.TxtNoOfYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtNoOfYear.Name = "TxtNoOfYear"
        Me.TxtNoOfYear.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtNoOfYear.Properties.Appearance.Options.UseBackColor = True
        Me.TxtNoOfYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtNoOfYear.Size = New System.Drawing.Size(43, 20)
        Me.TxtNoOfYear.TabIndex = 20
        '
        'LblLength
        '
        Me.LblLength.Location = New System.Drawing.Point(64, 177)
        Me.LblLength.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblLength.Name = "LblLength"
        Me.LblLength.Size = New System.Drawing.Size(37, 13)
        Me.LblLength.TabIndex = 19
        Me.LblLength.Text = "Length:"
        '
        'TxtLength
        '
        Me.TxtLength.Location = New System.Drawing.Point(195, 175)
        Me.TxtLength.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtLength.Name = "TxtLength"
        Me.TxtLength.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtLength.Properties.Appearance.Options.UseBackColor = True
        Me.TxtLength.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtLength.Size = New System.Drawing.Size(43, 20)
        Me.TxtLength.TabIndex = 18
        '
        'LblCurRunNo
        '
        Me.LblCurRunNo.Location = New System.Drawing.Point(64, 154)
        Me.LblCurRunNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCurRunNo.Name = "LblCurRunNo"
        Me.LblCurRunNo.Size = New System.Drawing.Size(123, 13)
        Me.LblCurRunNo.TabIndex = 17
        Me.LblCurRunNo.Text = "Currunt Running Number:"
        '
        'TxtCurRunNo
        '
        Me.TxtCurRunNo.Location = New System.Drawing.Point(195, 152)
        Me.TxtCurRunNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCurRunNo.Name = "TxtCurRunNo"
        Me.TxtCurRunNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCurRunNo.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCurRunNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtCurRunNo.Size = New System.Drawing.Size(86, 20)
        Me.TxtCurRunNo.TabIndex = 16
        '
        'LblFinMth
        '
        Me.LblFinMth.Location = New System.Drawing.Point(64, 132)
        Me.LblFinMth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFinMth.Name = "LblFinMth"
        Me.LblFinMth.Size = New System.Drawing.Size(78, 13)
        Me.LblFinMth.TabIndex = 15
        Me.LblFinMth.Text = "Financial Month:"
        '
        'TxtFinMth
        '
        Me.TxtFinMth.Location = New System.Drawing.Point(195, 129)
        Me.TxtFinMth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFinMth.Name = "TxtFinMth"
        Me.TxtFinMth.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFinMth.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFinMth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtFinMth.Size = New System.Drawing.Size(86, 20)
        Me.TxtFinMth.TabIndex = 14
        '
        'LblFinYear
        '
        Me.LblFinYear.Location = New System.Drawing.Point(64, 109)
        Me.LblFinYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFinYear.Name = "LblFinYear"
        Me.LblFinYear.Size = New System.Drawing.Size(70, 13)
        Me.LblFinYear.TabIndex = 13
        Me.LblFinYear.Text = "Financial Year:"
        '
        'TxtFinYear
        '
        Me.TxtFinYear.Location = New System.Drawing.Point(195, 106)
        Me.TxtFinYear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFinYear.Name = "TxtFinYear"
        Me.TxtFinYear.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFinYear.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFinYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtFinYear.Size = New System.Drawing.Size(86, 20)
        Me.TxtFinYear.TabIndex = 12
        '
        'LblSeparator
        '
        Me.LblSeparator.Location = New System.Drawing.Point(64, 86)
        Me.LblSeparator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSeparator.Name = "LblSeparator"
        Me.LblSeparator.Size = New System.Drawing.Size(52, 13)
        Me.LblSeparator.TabIndex = 11
        Me.LblSeparator.Text = "Separator:"
        '
        'TxtSeparator
        '
        Me.TxtSeparator.Location = New System.Drawing.Point(195, 84)
        Me.TxtSeparator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSeparator.Name = "TxtSeparator"
        Me.TxtSeparator.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSeparator.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSeparator.Properties.MaxLength = 1
        Me.TxtSeparator.Size = New System.Drawing.Size(43, 20)
        Me.TxtSeparator.TabIndex = 10
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(195, 38)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 3
        Me.TxtCode.Size = New System.Drawing.Size(86, 20)
        Me.TxtCode.TabIndex = 8
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule1)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(64, 41)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(32, 13)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Prefix:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(64, 63)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(94, 13)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Module Description:"
        '
        'TxtDesc
        '
        Me.TxtDesc.Location = New System.Drawing.Point(195, 61)
        Me.TxtDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDesc.Name = "TxtDesc"
        Me.TxtDesc.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDesc.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDesc.Properties.MaxLength = 50
        Me.TxtDesc.Size = New System.Drawing.Size(171, 20)
        Me.TxtDesc.TabIndex = 9
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtDesc, ConditionValidationRule2)
        '
        'BtnSave
        '
        Me.BtnSave.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(381, 261)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 5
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
        Me.PcHeader.Size = New System.Drawing.Size(499, 65)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(145, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Running Number CALSAVO"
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
        'FormCALSAVORunNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 368)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVORunNo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Running Number CALSAVO"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkResetByMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkResetByYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtNoOfYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCurRunNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFinMth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFinYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSeparator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TxtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TxtSeparator As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkResetByMonth As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkResetByYear As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LblResetByYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblNoOfYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtNoOfYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblLength As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtLength As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCurRunNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCurRunNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblFinMth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFinMth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblFinYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFinYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSeparator As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
