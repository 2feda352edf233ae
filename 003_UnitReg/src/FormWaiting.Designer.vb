<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWaiting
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancelSett = New DevExpress.XtraEditors.SimpleButton()
        Me.LbStatus = New System.Windows.Forms.Label()
        Me.ProgressB = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ProgressB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.SteelBlue
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl1.Controls.Add(Me.btnCancelSett)
        Me.PanelControl1.Controls.Add(Me.LbStatus)
        Me.PanelControl1.Controls.Add(Me.ProgressB)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.SkinName = "Money Twins"
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(396, 113)
        Me.PanelControl1.TabIndex = 1
        '
        'btnCancelSett
        '
        Me.btnCancelSett.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnCancelSett.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancelSett.Appearance.Options.UseForeColor = True
        Me.btnCancelSett.Location = New System.Drawing.Point(139, 67)
        Me.btnCancelSett.Name = "btnCancelSett"
        Me.btnCancelSett.Size = New System.Drawing.Size(114, 40)
        ToolTipTitleItem1.Text = "Cancel Progress"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click To cancel the progress."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancelSett.SuperTip = SuperToolTip1
        Me.btnCancelSett.TabIndex = 14
        Me.btnCancelSett.Text = "Cancel"
        '
        'LbStatus
        '
        Me.LbStatus.BackColor = System.Drawing.Color.Transparent
        Me.LbStatus.Location = New System.Drawing.Point(12, 43)
        Me.LbStatus.Name = "LbStatus"
        Me.LbStatus.Size = New System.Drawing.Size(368, 21)
        Me.LbStatus.TabIndex = 1
        Me.LbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressB
        '
        Me.ProgressB.EditValue = "0"
        Me.ProgressB.Location = New System.Drawing.Point(12, 12)
        Me.ProgressB.Name = "ProgressB"
        Me.ProgressB.Properties.EndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProgressB.Properties.ShowTitle = True
        Me.ProgressB.Size = New System.Drawing.Size(368, 28)
        Me.ProgressB.TabIndex = 40
        '
        'FormWaiting
        '
        Me.Appearance.BackColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 113)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormWaiting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormWaiting"
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ProgressB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCancelSett As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LbStatus As System.Windows.Forms.Label
    Friend WithEvents ProgressB As DevExpress.XtraEditors.ProgressBarControl
End Class
