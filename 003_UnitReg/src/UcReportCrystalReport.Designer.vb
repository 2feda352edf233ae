<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcReportCrystalReport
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
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl = New DevExpress.XtraEditors.SplitContainerControl()
        Me.XtcReport = New DevExpress.XtraTab.XtraTabControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColRepID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColReportGrp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRptName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid_ReportTree = New DevExpress.XtraGrid.GridControl()
        Me.pHeader.SuspendLayout()
        CType(Me.SplitContainerControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl.SuspendLayout()
        CType(Me.XtcReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_ReportTree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 15
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Location = New System.Drawing.Point(50, 35)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(214, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Crystal Report Library"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Location = New System.Drawing.Point(50, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(117, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Crystal Report"
        '
        'SplitContainerControl
        '
        Me.SplitContainerControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl.Location = New System.Drawing.Point(0, 65)
        Me.SplitContainerControl.Name = "SplitContainerControl"
        '
        'SplitContainerControl.Panel1
        '
        Me.SplitContainerControl.Panel1.Controls.Add(Me.Grid_ReportTree)
        Me.SplitContainerControl.Panel1.Text = "Panel1"
        '
        'SplitContainerControl.Panel2
        '
        Me.SplitContainerControl.Panel2.Controls.Add(Me.XtcReport)
        Me.SplitContainerControl.Panel2.Text = "Panel2"
        Me.SplitContainerControl.Size = New System.Drawing.Size(1100, 535)
        Me.SplitContainerControl.SplitterPosition = 324
        Me.SplitContainerControl.TabIndex = 16
        Me.SplitContainerControl.Text = "SplitContainerControl"
        '
        'XtcReport
        '
        Me.XtcReport.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeader
        Me.XtcReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtcReport.Location = New System.Drawing.Point(0, 0)
        Me.XtcReport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtcReport.Name = "XtcReport"
        Me.XtcReport.Size = New System.Drawing.Size(771, 535)
        Me.XtcReport.TabIndex = 2
        '
        'GridView
        '
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColRepID, Me.gvColReportGrp, Me.gvColRptName})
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
        Me.gvColRepID.Name = "gvColRepID"
        '
        'gvColReportGrp
        '
        Me.gvColReportGrp.Caption = "Report Group"
        Me.gvColReportGrp.FieldName = "qRepGrp"
        Me.gvColReportGrp.Name = "gvColReportGrp"
        Me.gvColReportGrp.Visible = True
        Me.gvColReportGrp.VisibleIndex = 0
        '
        'gvColRptName
        '
        Me.gvColRptName.Caption = "Report Name"
        Me.gvColRptName.FieldName = "RepDesc"
        Me.gvColRptName.Name = "gvColRptName"
        Me.gvColRptName.Visible = True
        Me.gvColRptName.VisibleIndex = 0
        '
        'Grid_ReportTree
        '
        Me.Grid_ReportTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_ReportTree.Location = New System.Drawing.Point(0, 0)
        Me.Grid_ReportTree.MainView = Me.GridView
        Me.Grid_ReportTree.Name = "Grid_ReportTree"
        Me.Grid_ReportTree.Size = New System.Drawing.Size(324, 535)
        Me.Grid_ReportTree.TabIndex = 0
        Me.Grid_ReportTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'UcReportCrystalReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcReportCrystalReport"
        Me.Size = New System.Drawing.Size(1100, 600)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.SplitContainerControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl.ResumeLayout(False)
        CType(Me.XtcReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_ReportTree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pHeader As Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents XtcReport As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Grid_ReportTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColRepID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColReportGrp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRptName As DevExpress.XtraGrid.Columns.GridColumn
End Class
