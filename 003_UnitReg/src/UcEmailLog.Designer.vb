<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcEmailLog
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
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pFilter = New System.Windows.Forms.Panel()
        Me.LblStart = New DevExpress.XtraEditors.LabelControl()
        Me.DtStart = New DevExpress.XtraEditors.DateEdit()
        Me.LblEnd = New DevExpress.XtraEditors.LabelControl()
        Me.DtEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LblAccount = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccount = New DevExpress.XtraEditors.TextEdit()
        Me.LblReportType = New DevExpress.XtraEditors.LabelControl()
        Me.TxtReportType = New DevExpress.XtraEditors.TextEdit()
        Me.LblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.CmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRefreshStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColSentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColClient = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColReportType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColSubject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAttachment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFilter.SuspendLayout()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 0
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(60, 60)
        Me.PicLogo.TabIndex = 3
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 35)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Report Email Activity Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Email Activity Log"
        '
        'pFilter
        '
        Me.pFilter.Controls.Add(Me.LblStart)
        Me.pFilter.Controls.Add(Me.DtStart)
        Me.pFilter.Controls.Add(Me.LblEnd)
        Me.pFilter.Controls.Add(Me.DtEnd)
        Me.pFilter.Controls.Add(Me.LblAccount)
        Me.pFilter.Controls.Add(Me.TxtAccount)
        Me.pFilter.Controls.Add(Me.LblReportType)
        Me.pFilter.Controls.Add(Me.TxtReportType)
        Me.pFilter.Controls.Add(Me.LblStatus)
        Me.pFilter.Controls.Add(Me.CmbStatus)
        Me.pFilter.Controls.Add(Me.BtnSearch)
        Me.pFilter.Controls.Add(Me.BtnRefreshStatus)
        Me.pFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pFilter.Location = New System.Drawing.Point(0, 65)
        Me.pFilter.Name = "pFilter"
        Me.pFilter.Size = New System.Drawing.Size(1100, 36)
        Me.pFilter.TabIndex = 1
        '
        'LblStart
        '
        Me.LblStart.Location = New System.Drawing.Point(10, 10)
        Me.LblStart.Name = "LblStart"
        Me.LblStart.TabIndex = 2
        Me.LblStart.Text = "Start Date:"
        '
        'DtStart
        '
        Me.DtStart.Location = New System.Drawing.Point(80, 7)
        Me.DtStart.Name = "DtStart"
        Me.DtStart.Size = New System.Drawing.Size(110, 22)
        Me.DtStart.TabIndex = 3
        '
        'LblEnd
        '
        Me.LblEnd.Location = New System.Drawing.Point(200, 10)
        Me.LblEnd.Name = "LblEnd"
        Me.LblEnd.TabIndex = 4
        Me.LblEnd.Text = "End Date:"
        '
        'DtEnd
        '
        Me.DtEnd.Location = New System.Drawing.Point(265, 7)
        Me.DtEnd.Name = "DtEnd"
        Me.DtEnd.Size = New System.Drawing.Size(110, 22)
        Me.DtEnd.TabIndex = 5
        '
        'LblAccount
        '
        Me.LblAccount.Location = New System.Drawing.Point(390, 10)
        Me.LblAccount.Name = "LblAccount"
        Me.LblAccount.TabIndex = 6
        Me.LblAccount.Text = "Account:"
        '
        'TxtAccount
        '
        Me.TxtAccount.Location = New System.Drawing.Point(450, 7)
        Me.TxtAccount.Name = "TxtAccount"
        Me.TxtAccount.Size = New System.Drawing.Size(110, 22)
        Me.TxtAccount.TabIndex = 7
        Me.TxtAccount.Text = "ALL"
        '
        'LblReportType
        '
        Me.LblReportType.Location = New System.Drawing.Point(570, 10)
        Me.LblReportType.Name = "LblReportType"
        Me.LblReportType.TabIndex = 8
        Me.LblReportType.Text = "Report:"
        '
        'TxtReportType
        '
        Me.TxtReportType.Location = New System.Drawing.Point(625, 7)
        Me.TxtReportType.Name = "TxtReportType"
        Me.TxtReportType.Size = New System.Drawing.Size(110, 22)
        Me.TxtReportType.TabIndex = 9
        Me.TxtReportType.Text = "ALL"
        '
        'LblStatus
        '
        Me.LblStatus.Location = New System.Drawing.Point(745, 10)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.TabIndex = 10
        Me.LblStatus.Text = "Status:"
        '
        'CmbStatus
        '
        Me.CmbStatus.Location = New System.Drawing.Point(795, 7)
        Me.CmbStatus.Name = "CmbStatus"
        Me.CmbStatus.Size = New System.Drawing.Size(110, 22)
        Me.CmbStatus.TabIndex = 11
        Me.CmbStatus.Properties.Items.AddRange(New Object() {"ALL", "Pending", "Sent", "Failed"})
        Me.CmbStatus.Text = "ALL"
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(915, 6)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(80, 24)
        Me.BtnSearch.TabIndex = 26
        Me.BtnSearch.Text = "Search"
        '
        'BtnRefreshStatus
        '
        Me.BtnRefreshStatus.Location = New System.Drawing.Point(1000, 6)
        Me.BtnRefreshStatus.Name = "BtnRefreshStatus"
        Me.BtnRefreshStatus.Size = New System.Drawing.Size(95, 24)
        Me.BtnRefreshStatus.TabIndex = 27
        Me.BtnRefreshStatus.Text = "Refresh Status"
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 101)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1100, 25)
        Me.ToolStrip.TabIndex = 2
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = My.Resources.Fendaren_Excel_S
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(23, 22)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.Location = New System.Drawing.Point(0, 126)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1100, 474)
        Me.Grid_Data.TabIndex = 3
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColSentDate, Me.gvColAccount, Me.gvColClient, Me.gvColReportType, Me.gvColEmailTo, Me.gvColSubject, Me.gvColAttachment, Me.gvColStatus, Me.gvColRemark})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'gvColSentDate
        '
        Me.gvColSentDate.Caption = "Sent Date"
        Me.gvColSentDate.FieldName = "SentDate"
        Me.gvColSentDate.Name = "gvColSentDate"
        Me.gvColSentDate.Visible = True
        Me.gvColSentDate.VisibleIndex = 0
        '
        'gvColAccount
        '
        Me.gvColAccount.Caption = "Account"
        Me.gvColAccount.FieldName = "qAccountCode"
        Me.gvColAccount.Name = "gvColAccount"
        Me.gvColAccount.Visible = True
        Me.gvColAccount.VisibleIndex = 1
        '
        'gvColClient
        '
        Me.gvColClient.Caption = "Client"
        Me.gvColClient.FieldName = "qClientCode"
        Me.gvColClient.Name = "gvColClient"
        Me.gvColClient.Visible = True
        Me.gvColClient.VisibleIndex = 2
        '
        'gvColReportType
        '
        Me.gvColReportType.Caption = "Report"
        Me.gvColReportType.FieldName = "ReportType"
        Me.gvColReportType.Name = "gvColReportType"
        Me.gvColReportType.Visible = True
        Me.gvColReportType.VisibleIndex = 3
        '
        'gvColEmailTo
        '
        Me.gvColEmailTo.Caption = "Email To"
        Me.gvColEmailTo.FieldName = "EmailTo"
        Me.gvColEmailTo.Name = "gvColEmailTo"
        Me.gvColEmailTo.Visible = True
        Me.gvColEmailTo.VisibleIndex = 4
        '
        'gvColSubject
        '
        Me.gvColSubject.Caption = "Subject"
        Me.gvColSubject.FieldName = "EmailSubject"
        Me.gvColSubject.Name = "gvColSubject"
        Me.gvColSubject.Visible = True
        Me.gvColSubject.VisibleIndex = 5
        '
        'gvColAttachment
        '
        Me.gvColAttachment.Caption = "Attachment"
        Me.gvColAttachment.FieldName = "Attachment"
        Me.gvColAttachment.Name = "gvColAttachment"
        Me.gvColAttachment.Visible = True
        Me.gvColAttachment.VisibleIndex = 6
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "Status"
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 7
        '
        'gvColRemark
        '
        Me.gvColRemark.Caption = "Remark"
        Me.gvColRemark.FieldName = "StatusRemark"
        Me.gvColRemark.Name = "gvColRemark"
        Me.gvColRemark.Visible = True
        Me.gvColRemark.VisibleIndex = 8
        '
        'UcEmailLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pFilter)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcEmailLog"
        Me.Size = New System.Drawing.Size(1100, 600)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFilter.ResumeLayout(False)
        Me.pFilter.PerformLayout()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pFilter As System.Windows.Forms.Panel
    Friend WithEvents LblStart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblEnd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LblAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblReportType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtReportType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRefreshStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColSentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColClient As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColReportType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSubject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAttachment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRemark As DevExpress.XtraGrid.Columns.GridColumn
End Class
