<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCALSAVOHoliday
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOHoliday))
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.gcHoliday = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtPubHol = New DevExpress.XtraEditors.TextEdit()
        Me.lblPubHol = New DevExpress.XtraEditors.LabelControl()
        Me.TxtComHol = New DevExpress.XtraEditors.TextEdit()
        Me.LblComHol = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHoliday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcHoliday.SuspendLayout()
        CType(Me.TxtPubHol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtComHol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PcHeader.Size = New System.Drawing.Size(564, 80)
        Me.PcHeader.TabIndex = 21
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(101, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Holiday CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.Cursor = System.Windows.Forms.Cursors.Default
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
        'gcHoliday
        '
        Me.gcHoliday.Controls.Add(Me.BtnSave)
        Me.gcHoliday.Controls.Add(Me.TxtPubHol)
        Me.gcHoliday.Controls.Add(Me.lblPubHol)
        Me.gcHoliday.Controls.Add(Me.TxtComHol)
        Me.gcHoliday.Controls.Add(Me.LblComHol)
        Me.gcHoliday.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHoliday.Location = New System.Drawing.Point(0, 80)
        Me.gcHoliday.Name = "gcHoliday"
        Me.gcHoliday.Size = New System.Drawing.Size(564, 220)
        Me.gcHoliday.TabIndex = 22
        Me.gcHoliday.Text = "Common Holiday and Public Holiday Details"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(426, 168)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        ToolTipTitleItem1.Text = "Holiday"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click To Save Holiday."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtnSave.SuperTip = SuperToolTip1
        Me.BtnSave.TabIndex = 0
        Me.BtnSave.Text = "Save"
        '
        'TxtPubHol
        '
        Me.TxtPubHol.Location = New System.Drawing.Point(242, 115)
        Me.TxtPubHol.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPubHol.Name = "TxtPubHol"
        Me.TxtPubHol.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPubHol.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPubHol.Size = New System.Drawing.Size(259, 22)
        ToolTipTitleItem2.Text = "Public Holiday"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please Key in Public Holiday Description."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.TxtPubHol.SuperTip = SuperToolTip2
        Me.TxtPubHol.TabIndex = 2
        '
        'lblPubHol
        '
        Me.lblPubHol.Location = New System.Drawing.Point(45, 118)
        Me.lblPubHol.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblPubHol.Name = "lblPubHol"
        Me.lblPubHol.Size = New System.Drawing.Size(154, 16)
        Me.lblPubHol.TabIndex = 14
        Me.lblPubHol.Text = "Public Holiday Description :"
        '
        'TxtComHol
        '
        Me.TxtComHol.Location = New System.Drawing.Point(242, 60)
        Me.TxtComHol.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtComHol.Name = "TxtComHol"
        Me.TxtComHol.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtComHol.Properties.Appearance.Options.UseBackColor = True
        Me.TxtComHol.Size = New System.Drawing.Size(259, 22)
        ToolTipTitleItem3.Text = "Common Holiday"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Key in Common Holiday Description."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.TxtComHol.SuperTip = SuperToolTip3
        Me.TxtComHol.TabIndex = 1
        '
        'LblComHol
        '
        Me.LblComHol.Location = New System.Drawing.Point(45, 63)
        Me.LblComHol.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblComHol.Name = "LblComHol"
        Me.LblComHol.Size = New System.Drawing.Size(172, 16)
        Me.LblComHol.TabIndex = 12
        Me.LblComHol.Text = "Common Holiday Description :"
        '
        'FormCALSAVOHoliday
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 300)
        Me.Controls.Add(Me.gcHoliday)
        Me.Controls.Add(Me.PcHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCALSAVOHoliday"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Holiday CALSAVO"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHoliday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcHoliday.ResumeLayout(False)
        Me.gcHoliday.PerformLayout()
        CType(Me.TxtPubHol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtComHol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents gcHoliday As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtPubHol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPubHol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtComHol As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblComHol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
