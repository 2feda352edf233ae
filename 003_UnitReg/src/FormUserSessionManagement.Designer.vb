<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormUserSessionManagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormUserSessionManagement))
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRemoveSession = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.GridControlUserSession = New DevExpress.XtraGrid.GridControl()
        Me.GridUserSession = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnUserId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnLastAccess = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnIpAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnMachineName = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.GridControlUserSession, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUserSession, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PcHeader.Size = New System.Drawing.Size(570, 80)
        Me.PcHeader.TabIndex = 11
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(218, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "User Session Management"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = resources.GetObject("PicLogo.EditValue")
        Me.PicLogo.Location = New System.Drawing.Point(36, 4)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(56, 71)
        Me.PicLogo.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRemoveSession)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 408)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(570, 69)
        Me.PanelControl1.TabIndex = 12
        '
        'btnRemoveSession
        '
        Me.btnRemoveSession.Location = New System.Drawing.Point(433, 16)
        Me.btnRemoveSession.Name = "btnRemoveSession"
        Me.btnRemoveSession.Size = New System.Drawing.Size(116, 32)
        Me.btnRemoveSession.TabIndex = 0
        Me.btnRemoveSession.Text = "Remove Session"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ToolStrip1)
        Me.PanelControl2.Controls.Add(Me.GridControlUserSession)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(570, 328)
        Me.PanelControl2.TabIndex = 13
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRefresh})
        Me.ToolStrip1.Location = New System.Drawing.Point(2, 2)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(566, 27)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnRefresh
        '
        Me.btnRefresh.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(82, 24)
        Me.btnRefresh.Text = "Refresh"
        '
        'GridControlUserSession
        '
        Me.GridControlUserSession.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControlUserSession.Location = New System.Drawing.Point(2, 32)
        Me.GridControlUserSession.MainView = Me.GridUserSession
        Me.GridControlUserSession.Name = "GridControlUserSession"
        Me.GridControlUserSession.Size = New System.Drawing.Size(566, 294)
        Me.GridControlUserSession.TabIndex = 0
        Me.GridControlUserSession.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridUserSession})
        '
        'GridUserSession
        '
        Me.GridUserSession.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnUserId, Me.GridColumnLastAccess, Me.GridColumnIpAddress, Me.GridColumnMachineName})
        Me.GridUserSession.GridControl = Me.GridControlUserSession
        Me.GridUserSession.Name = "GridUserSession"
        Me.GridUserSession.OptionsView.ShowGroupPanel = False
        '
        'GridColumnUserId
        '
        Me.GridColumnUserId.Caption = "User ID"
        Me.GridColumnUserId.FieldName = "U_ID"
        Me.GridColumnUserId.MinWidth = 25
        Me.GridColumnUserId.Name = "GridColumnUserId"
        Me.GridColumnUserId.OptionsColumn.AllowEdit = False
        Me.GridColumnUserId.Visible = True
        Me.GridColumnUserId.VisibleIndex = 0
        Me.GridColumnUserId.Width = 94
        '
        'GridColumnLastAccess
        '
        Me.GridColumnLastAccess.Caption = "Last Access"
        Me.GridColumnLastAccess.DisplayFormat.FormatString = "dd-MMM-yyyy hh:mm:ss tt"
        Me.GridColumnLastAccess.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumnLastAccess.FieldName = "LastAccess"
        Me.GridColumnLastAccess.MinWidth = 25
        Me.GridColumnLastAccess.Name = "GridColumnLastAccess"
        Me.GridColumnLastAccess.OptionsColumn.AllowEdit = False
        Me.GridColumnLastAccess.Visible = True
        Me.GridColumnLastAccess.VisibleIndex = 1
        Me.GridColumnLastAccess.Width = 94
        '
        'GridColumnIpAddress
        '
        Me.GridColumnIpAddress.Caption = "IP Address"
        Me.GridColumnIpAddress.FieldName = "clientIPAddress"
        Me.GridColumnIpAddress.MinWidth = 25
        Me.GridColumnIpAddress.Name = "GridColumnIpAddress"
        Me.GridColumnIpAddress.OptionsColumn.AllowEdit = False
        Me.GridColumnIpAddress.Visible = True
        Me.GridColumnIpAddress.VisibleIndex = 2
        Me.GridColumnIpAddress.Width = 94
        '
        'GridColumnMachineName
        '
        Me.GridColumnMachineName.Caption = "Machine Name"
        Me.GridColumnMachineName.FieldName = "MachineName"
        Me.GridColumnMachineName.MinWidth = 25
        Me.GridColumnMachineName.Name = "GridColumnMachineName"
        Me.GridColumnMachineName.OptionsColumn.AllowEdit = False
        Me.GridColumnMachineName.Visible = True
        Me.GridColumnMachineName.VisibleIndex = 3
        Me.GridColumnMachineName.Width = 94
        Me.GridColumnMachineName.UnboundType = DevExpress.Data.UnboundColumnType.String
        '
        'FormUserSessionManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 477)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Image = My.Resources.Resources.Fendaren_Background
        Me.IconOptions.LargeImage = CType(resources.GetObject("FormUserSessionManagement.IconOptions.LargeImage"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FormUserSessionManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Session Management"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.GridControlUserSession, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUserSession, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRemoveSession As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents btnRefresh As ToolStripButton
    Friend WithEvents GridControlUserSession As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridUserSession As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumnUserId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnLastAccess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnIpAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnMachineName As DevExpress.XtraGrid.Columns.GridColumn
End Class
