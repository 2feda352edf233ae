<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcReportExcelReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcReportExcelReport))
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnDownloadAll = New System.Windows.Forms.ToolStripButton()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.Grid_ReportTree = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColRepID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColReportGrp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRptName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ListBoxActionLog = New DevExpress.XtraEditors.ListBoxControl()
        Me.pHeader.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Grid_ReportTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxActionLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.ToolStrip1)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 16
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRefresh, Me.btnDownloadAll})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 38)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1100, 27)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnRefresh
        '
        Me.btnRefresh.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(82, 24)
        Me.btnRefresh.Text = "Refresh"
        '
        'btnDownloadAll
        '
        Me.btnDownloadAll.Image = CType(resources.GetObject("btnDownloadAll.Image"), System.Drawing.Image)
        Me.btnDownloadAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDownloadAll.Name = "btnDownloadAll"
        Me.btnDownloadAll.Size = New System.Drawing.Size(124, 24)
        Me.btnDownloadAll.Text = "Download All"
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(50, 34)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(201, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Excel Report Library"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(50, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(102, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Excel Report"
        '
        'Grid_ReportTree
        '
        Me.Grid_ReportTree.Dock = System.Windows.Forms.DockStyle.Left
        Me.Grid_ReportTree.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_ReportTree.Location = New System.Drawing.Point(0, 65)
        Me.Grid_ReportTree.MainView = Me.GridView
        Me.Grid_ReportTree.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_ReportTree.Name = "Grid_ReportTree"
        Me.Grid_ReportTree.Size = New System.Drawing.Size(378, 536)
        Me.Grid_ReportTree.TabIndex = 17
        Me.Grid_ReportTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'GridView
        '
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColRepID, Me.gvColReportGrp, Me.gvColRptName})
        Me.GridView.DetailHeight = 431
        Me.GridView.GridControl = Me.Grid_ReportTree
        Me.GridView.GroupCount = 1
        Me.GridView.Name = "GridView"
        Me.GridView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView.OptionsBehavior.Editable = False
        Me.GridView.OptionsCustomization.AllowColumnMoving = False
        Me.GridView.OptionsCustomization.AllowColumnResizing = False
        Me.GridView.OptionsCustomization.AllowFilter = False
        Me.GridView.OptionsCustomization.AllowGroup = False
        Me.GridView.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView.OptionsCustomization.AllowSort = False
        Me.GridView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.gvColReportGrp, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'gvColRepID
        '
        Me.gvColRepID.Caption = "Report ID"
        Me.gvColRepID.FieldName = "qRepID"
        Me.gvColRepID.MinWidth = 23
        Me.gvColRepID.Name = "gvColRepID"
        Me.gvColRepID.Width = 87
        '
        'gvColReportGrp
        '
        Me.gvColReportGrp.Caption = "Report Group"
        Me.gvColReportGrp.FieldName = "qRepGrp"
        Me.gvColReportGrp.MinWidth = 23
        Me.gvColReportGrp.Name = "gvColReportGrp"
        Me.gvColReportGrp.Visible = True
        Me.gvColReportGrp.VisibleIndex = 0
        Me.gvColReportGrp.Width = 87
        '
        'gvColRptName
        '
        Me.gvColRptName.Caption = "Report Name"
        Me.gvColRptName.FieldName = "RepDesc"
        Me.gvColRptName.MinWidth = 23
        Me.gvColRptName.Name = "gvColRptName"
        Me.gvColRptName.Visible = True
        Me.gvColRptName.VisibleIndex = 0
        Me.gvColRptName.Width = 87
        '
        'ListBoxActionLog
        '
        Me.ListBoxActionLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxActionLog.Location = New System.Drawing.Point(473, 81)
        Me.ListBoxActionLog.Name = "ListBoxActionLog"
        Me.ListBoxActionLog.Size = New System.Drawing.Size(903, 670)
        Me.ListBoxActionLog.TabIndex = 18
        '
        'UcReportExcelReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ListBoxActionLog)
        Me.Controls.Add(Me.Grid_ReportTree)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcReportExcelReport"
        Me.Size = New System.Drawing.Size(1100, 601)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Grid_ReportTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxActionLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Grid_ReportTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColRepID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColReportGrp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRptName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents btnDownloadAll As ToolStripButton
    Friend WithEvents btnRefresh As ToolStripButton
    Friend WithEvents ListBoxActionLog As DevExpress.XtraEditors.ListBoxControl
End Class
