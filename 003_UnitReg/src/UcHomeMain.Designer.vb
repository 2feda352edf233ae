<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcHomeMain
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
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEODLock = New DevExpress.XtraEditors.LabelControl()
        Me.lblSeqDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSequence = New DevExpress.XtraEditors.LabelControl()
        Me.picCalender = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBusinessDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblCompanyName = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pInfoDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pInfoDashBoard.SuspendLayout()
        CType(Me.piclogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSystemInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pSystemInfo.SuspendLayout()
        CType(Me.picCalender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pInfoDashBoard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pInfoDashBoard.Name = "pInfoDashBoard"
        Me.pInfoDashBoard.Size = New System.Drawing.Size(642, 862)
        Me.pInfoDashBoard.TabIndex = 2
        '
        'piclogo
        '
        Me.piclogo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.piclogo.EditValue = My.Resources.Resources.Fendaren_Background
        Me.piclogo.Location = New System.Drawing.Point(0, 575)
        Me.piclogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.piclogo.Name = "piclogo"
        Me.piclogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.piclogo.Properties.PictureAlignment = System.Drawing.ContentAlignment.BottomRight
        Me.piclogo.Size = New System.Drawing.Size(642, 287)
        Me.piclogo.TabIndex = 5
        '
        'pSystemInfo
        '
        Me.pSystemInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pSystemInfo.Controls.Add(Me.LabelControl4)
        Me.pSystemInfo.Controls.Add(Me.lblEODLock)
        Me.pSystemInfo.Controls.Add(Me.lblSeqDesc)
        Me.pSystemInfo.Controls.Add(Me.LabelControl2)
        Me.pSystemInfo.Controls.Add(Me.lblSequence)
        Me.pSystemInfo.Controls.Add(Me.picCalender)
        Me.pSystemInfo.Controls.Add(Me.LabelControl1)
        Me.pSystemInfo.Controls.Add(Me.lblBusinessDate)
        Me.pSystemInfo.Controls.Add(Me.lblCompanyName)
        Me.pSystemInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pSystemInfo.Location = New System.Drawing.Point(0, 0)
        Me.pSystemInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pSystemInfo.Name = "pSystemInfo"
        Me.pSystemInfo.Size = New System.Drawing.Size(642, 431)
        Me.pSystemInfo.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(404, 241)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 28)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "EOD Lock:"
        '
        'lblEODLock
        '
        Me.lblEODLock.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblEODLock.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEODLock.Appearance.Options.UseFont = True
        Me.lblEODLock.Appearance.Options.UseForeColor = True
        Me.lblEODLock.Appearance.Options.UseTextOptions = True
        Me.lblEODLock.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEODLock.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEODLock.Location = New System.Drawing.Point(527, 241)
        Me.lblEODLock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblEODLock.Name = "lblEODLock"
        Me.lblEODLock.Size = New System.Drawing.Size(51, 28)
        Me.lblEODLock.TabIndex = 8
        Me.lblEODLock.Text = "-"
        '
        'lblSeqDesc
        '
        Me.lblSeqDesc.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblSeqDesc.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSeqDesc.Appearance.Options.UseFont = True
        Me.lblSeqDesc.Appearance.Options.UseForeColor = True
        Me.lblSeqDesc.Appearance.Options.UseTextOptions = True
        Me.lblSeqDesc.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSeqDesc.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSeqDesc.Location = New System.Drawing.Point(56, 308)
        Me.lblSeqDesc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSeqDesc.Name = "lblSeqDesc"
        Me.lblSeqDesc.Size = New System.Drawing.Size(530, 28)
        Me.lblSeqDesc.TabIndex = 7
        Me.lblSeqDesc.Text = "-"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(404, 275)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(120, 28)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Sequence No:"
        '
        'lblSequence
        '
        Me.lblSequence.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lblSequence.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSequence.Appearance.Options.UseFont = True
        Me.lblSequence.Appearance.Options.UseForeColor = True
        Me.lblSequence.Appearance.Options.UseTextOptions = True
        Me.lblSequence.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSequence.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSequence.Location = New System.Drawing.Point(530, 275)
        Me.lblSequence.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSequence.Name = "lblSequence"
        Me.lblSequence.Size = New System.Drawing.Size(48, 28)
        Me.lblSequence.TabIndex = 5
        Me.lblSequence.Text = "-"
        '
        'picCalender
        '
        Me.picCalender.EditValue = My.Resources.Resources.Fendaren_Calender
        Me.picCalender.Location = New System.Drawing.Point(143, 152)
        Me.picCalender.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picCalender.Name = "picCalender"
        Me.picCalender.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picCalender.Size = New System.Drawing.Size(75, 79)
        Me.picCalender.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(225, 166)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(179, 41)
        Me.LabelControl1.TabIndex = 3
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
        Me.lblBusinessDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBusinessDate.Name = "lblBusinessDate"
        Me.lblBusinessDate.Size = New System.Drawing.Size(182, 41)
        Me.lblBusinessDate.TabIndex = 2
        Me.lblBusinessDate.Text = "-"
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
        Me.lblCompanyName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(530, 57)
        Me.lblCompanyName.TabIndex = 1
        Me.lblCompanyName.Text = "-"
        '
        'UcHomeMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Controls.Add(Me.pInfoDashBoard)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcHomeMain"
        Me.Size = New System.Drawing.Size(1100, 862)
        CType(Me.pInfoDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pInfoDashBoard.ResumeLayout(False)
        CType(Me.piclogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pSystemInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pSystemInfo.ResumeLayout(False)
        Me.pSystemInfo.PerformLayout()
        CType(Me.picCalender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pInfoDashBoard As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pSystemInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents picCalender As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBusinessDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCompanyName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEODLock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSeqDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSequence As DevExpress.XtraEditors.LabelControl
    Friend WithEvents piclogo As DevExpress.XtraEditors.PictureEdit

End Class
