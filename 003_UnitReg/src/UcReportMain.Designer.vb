<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcReportMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pInfoDashBoard = New DevExpress.XtraEditors.PanelControl()
        Me.piclogo = New DevExpress.XtraEditors.PictureEdit()
        Me.pSystemInfo = New DevExpress.XtraEditors.PanelControl()
        Me.picReport = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBusinessDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCloseDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblCompanyName = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pInfoDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pInfoDashBoard.SuspendLayout()
        CType(Me.piclogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSystemInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pSystemInfo.SuspendLayout()
        CType(Me.picReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pInfoDashBoard
        '
        Me.pInfoDashBoard.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pInfoDashBoard.Appearance.Options.UseBackColor = True
        Me.pInfoDashBoard.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pInfoDashBoard.Controls.Add(Me.piclogo)
        Me.pInfoDashBoard.Controls.Add(Me.pSystemInfo)
        Me.pInfoDashBoard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pInfoDashBoard.Location = New System.Drawing.Point(458, 0)
        Me.pInfoDashBoard.Name = "pInfoDashBoard"
        Me.pInfoDashBoard.Size = New System.Drawing.Size(642, 862)
        Me.pInfoDashBoard.TabIndex = 0
        '
        'piclogo
        '
        Me.piclogo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.piclogo.EditValue = My.Resources.Resources.Fendaren_Background
        Me.piclogo.Location = New System.Drawing.Point(0, 575)
        Me.piclogo.Name = "piclogo"
        Me.piclogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.piclogo.Properties.PictureAlignment = System.Drawing.ContentAlignment.BottomRight
        Me.piclogo.Size = New System.Drawing.Size(642, 287)
        Me.piclogo.TabIndex = 1
        '
        'pSystemInfo
        '
        Me.pSystemInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pSystemInfo.Controls.Add(Me.picReport)
        Me.pSystemInfo.Controls.Add(Me.LabelControl1)
        Me.pSystemInfo.Controls.Add(Me.lblBusinessDate)
        Me.pSystemInfo.Controls.Add(Me.LabelControl2)
        Me.pSystemInfo.Controls.Add(Me.lblCloseDate)
        Me.pSystemInfo.Controls.Add(Me.lblCompanyName)
        Me.pSystemInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pSystemInfo.Location = New System.Drawing.Point(0, 0)
        Me.pSystemInfo.Name = "pSystemInfo"
        Me.pSystemInfo.Size = New System.Drawing.Size(642, 431)
        Me.pSystemInfo.TabIndex = 0
        '
        'picReport
        '
        Me.picReport.EditValue = My.Resources.Resources.Fendaren_Crystal_Report
        Me.picReport.Location = New System.Drawing.Point(143, 152)
        Me.picReport.Name = "picReport"
        Me.picReport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picReport.Size = New System.Drawing.Size(75, 79)
        Me.picReport.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(225, 166)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(179, 41)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Business Date:"
        '
        'lblBusinessDate
        '
        Me.lblBusinessDate.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.lblBusinessDate.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblBusinessDate.Appearance.Options.UseFont = True
        Me.lblBusinessDate.Appearance.Options.UseForeColor = True
        Me.lblBusinessDate.Appearance.Options.UseTextOptions = True
        Me.lblBusinessDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBusinessDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBusinessDate.Location = New System.Drawing.Point(404, 166)
        Me.lblBusinessDate.Name = "lblBusinessDate"
        Me.lblBusinessDate.Size = New System.Drawing.Size(182, 41)
        Me.lblBusinessDate.TabIndex = 2
        Me.lblBusinessDate.Text = "-"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(330, 241)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(150, 28)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Last Month Close:"
        '
        'lblCloseDate
        '
        Me.lblCloseDate.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblCloseDate.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCloseDate.Appearance.Options.UseFont = True
        Me.lblCloseDate.Appearance.Options.UseForeColor = True
        Me.lblCloseDate.Appearance.Options.UseTextOptions = True
        Me.lblCloseDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCloseDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCloseDate.Location = New System.Drawing.Point(480, 241)
        Me.lblCloseDate.Name = "lblCloseDate"
        Me.lblCloseDate.Size = New System.Drawing.Size(106, 28)
        Me.lblCloseDate.TabIndex = 4
        Me.lblCloseDate.Text = "-"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 25.0!)
        Me.lblCompanyName.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompanyName.Appearance.Options.UseFont = True
        Me.lblCompanyName.Appearance.Options.UseForeColor = True
        Me.lblCompanyName.Appearance.Options.UseTextOptions = True
        Me.lblCompanyName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCompanyName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCompanyName.Location = New System.Drawing.Point(56, 46)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(530, 57)
        Me.lblCompanyName.TabIndex = 5
        Me.lblCompanyName.Text = "-"
        '
        'UcReportMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pInfoDashBoard)
        Me.DoubleBuffered = True
        Me.Name = "UcReportMain"
        Me.Size = New System.Drawing.Size(1100, 862)
        CType(Me.pInfoDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pInfoDashBoard.ResumeLayout(False)
        CType(Me.piclogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pSystemInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pSystemInfo.ResumeLayout(False)
        Me.pSystemInfo.PerformLayout()
        CType(Me.picReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pInfoDashBoard As DevExpress.XtraEditors.PanelControl
    Friend WithEvents piclogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pSystemInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents picReport As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBusinessDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCloseDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCompanyName As DevExpress.XtraEditors.LabelControl

End Class
