<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCALSAVOAgentType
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
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TxtType = New DevExpress.XtraEditors.TextEdit()
        Me.LblType = New DevExpress.XtraEditors.LabelControl()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.TxtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PcHeader.Size = New System.Drawing.Size(498, 65)
        Me.PcHeader.TabIndex = 11
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(104, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Agent Type CALSAVO"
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.TxtType)
        Me.GroupControl1.Controls.Add(Me.LblType)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.TxtDesc)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 65)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(498, 184)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "Agent Type Details"
        '
        'TxtType
        '
        Me.TxtType.Location = New System.Drawing.Point(177, 38)
        Me.TxtType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtType.Name = "TxtType"
        Me.TxtType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtType.Properties.Appearance.Options.UseBackColor = True
        Me.TxtType.Properties.MaxLength = 9
        Me.TxtType.Size = New System.Drawing.Size(116, 20)
        Me.TxtType.TabIndex = 8
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtType, ConditionValidationRule1)
        '
        'LblType
        '
        Me.LblType.Location = New System.Drawing.Point(86, 41)
        Me.LblType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(60, 13)
        Me.LblType.TabIndex = 6
        Me.LblType.Text = "Agent Type:"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(86, 63)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(57, 13)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Description:"
        '
        'TxtDesc
        '
        Me.TxtDesc.Location = New System.Drawing.Point(177, 61)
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
        Me.BtnSave.Location = New System.Drawing.Point(381, 139)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "Save"
        '
        'FormCALSAVOAgentType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 249)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.Name = "FormCALSAVOAgentType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agent Type CALSAVO"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
