<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeMonthEndBatchProcess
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
        Me.grpMsg = New DevExpress.XtraEditors.GroupControl()
        Me.ListWarning = New DevExpress.XtraEditors.ListBoxControl()
        Me.LblEndOfMonth = New DevExpress.XtraEditors.LabelControl()
        Me.dtEndOfMonth = New DevExpress.XtraEditors.DateEdit()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCProgress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RPPgrBar = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LblPercent = New DevExpress.XtraEditors.LabelControl()
        Me.LblMsg = New DevExpress.XtraEditors.LabelControl()
        Me.PBarBatch = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LblCloseDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblBizDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcOption = New DevExpress.XtraEditors.GroupControl()
        Me.BtnStart = New DevExpress.XtraEditors.SimpleButton()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMsg.SuspendLayout()
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndOfMonth.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEndOfMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPPgrBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PBarBatch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOption.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMsg
        '
        Me.grpMsg.Controls.Add(Me.ListWarning)
        Me.grpMsg.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpMsg.Location = New System.Drawing.Point(874, 65)
        Me.grpMsg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpMsg.Name = "grpMsg"
        Me.grpMsg.Size = New System.Drawing.Size(371, 636)
        Me.grpMsg.TabIndex = 23
        Me.grpMsg.Text = "Message(s)"
        '
        'ListWarning
        '
        Me.ListWarning.Appearance.Options.UseTextOptions = True
        Me.ListWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ListWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListWarning.Location = New System.Drawing.Point(2, 28)
        Me.ListWarning.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListWarning.Name = "ListWarning"
        Me.ListWarning.Size = New System.Drawing.Size(367, 606)
        Me.ListWarning.TabIndex = 1
        '
        'LblEndOfMonth
        '
        Me.LblEndOfMonth.Location = New System.Drawing.Point(27, 51)
        Me.LblEndOfMonth.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblEndOfMonth.Name = "LblEndOfMonth"
        Me.LblEndOfMonth.Size = New System.Drawing.Size(31, 16)
        Me.LblEndOfMonth.TabIndex = 7
        Me.LblEndOfMonth.Text = "Date:"
        '
        'dtEndOfMonth
        '
        Me.dtEndOfMonth.EditValue = Nothing
        Me.dtEndOfMonth.Location = New System.Drawing.Point(123, 48)
        Me.dtEndOfMonth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtEndOfMonth.Name = "dtEndOfMonth"
        Me.dtEndOfMonth.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtEndOfMonth.Properties.Appearance.Options.UseBackColor = True
        Me.dtEndOfMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEndOfMonth.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtEndOfMonth.Size = New System.Drawing.Size(132, 22)
        Me.dtEndOfMonth.TabIndex = 6
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(2, 2)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RPPgrBar})
        Me.Grid_Data.Size = New System.Drawing.Size(519, 554)
        Me.Grid_Data.TabIndex = 17
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColNo, Me.GridColumn1, Me.gvColDescription, Me.GCProgress, Me.gvColStatus})
        Me.GridView1.DetailHeight = 431
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'gvColNo
        '
        Me.gvColNo.Caption = "-"
        Me.gvColNo.FieldName = "Sequence"
        Me.gvColNo.MinWidth = 23
        Me.gvColNo.Name = "gvColNo"
        Me.gvColNo.Visible = True
        Me.gvColNo.VisibleIndex = 0
        Me.gvColNo.Width = 23
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Script ID"
        Me.GridColumn1.FieldName = "qScriptID"
        Me.GridColumn1.MinWidth = 23
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 87
        '
        'gvColDescription
        '
        Me.gvColDescription.Caption = "Process Description"
        Me.gvColDescription.FieldName = "Description"
        Me.gvColDescription.MinWidth = 23
        Me.gvColDescription.Name = "gvColDescription"
        Me.gvColDescription.Visible = True
        Me.gvColDescription.VisibleIndex = 1
        Me.gvColDescription.Width = 496
        '
        'GCProgress
        '
        Me.GCProgress.Caption = "Progress"
        Me.GCProgress.ColumnEdit = Me.RPPgrBar
        Me.GCProgress.FieldName = "col_Status"
        Me.GCProgress.MinWidth = 23
        Me.GCProgress.Name = "GCProgress"
        Me.GCProgress.OptionsColumn.AllowEdit = False
        Me.GCProgress.OptionsColumn.ReadOnly = True
        Me.GCProgress.OptionsFilter.AllowFilter = False
        Me.GCProgress.Visible = True
        Me.GCProgress.VisibleIndex = 2
        Me.GCProgress.Width = 87
        '
        'RPPgrBar
        '
        Me.RPPgrBar.Name = "RPPgrBar"
        Me.RPPgrBar.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.RPPgrBar.ShowTitle = True
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "col_Message"
        Me.gvColStatus.MinWidth = 23
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 3
        Me.gvColStatus.Width = 161
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Grid_Data)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(351, 65)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(523, 636)
        Me.PanelControl2.TabIndex = 25
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LblPercent)
        Me.PanelControl3.Controls.Add(Me.LblMsg)
        Me.PanelControl3.Controls.Add(Me.PBarBatch)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 556)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(519, 78)
        Me.PanelControl3.TabIndex = 18
        '
        'LblPercent
        '
        Me.LblPercent.Appearance.Options.UseTextOptions = True
        Me.LblPercent.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LblPercent.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblPercent.Dock = System.Windows.Forms.DockStyle.Right
        Me.LblPercent.Location = New System.Drawing.Point(367, 40)
        Me.LblPercent.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblPercent.Name = "LblPercent"
        Me.LblPercent.Size = New System.Drawing.Size(150, 16)
        Me.LblPercent.TabIndex = 4
        Me.LblPercent.Text = "0%"
        '
        'LblMsg
        '
        Me.LblMsg.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblMsg.Location = New System.Drawing.Point(2, 40)
        Me.LblMsg.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(86, 16)
        Me.LblMsg.TabIndex = 3
        Me.LblMsg.Text = "Processing - ..."
        '
        'PBarBatch
        '
        Me.PBarBatch.Dock = System.Windows.Forms.DockStyle.Top
        Me.PBarBatch.Location = New System.Drawing.Point(2, 2)
        Me.PBarBatch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PBarBatch.Name = "PBarBatch"
        Me.PBarBatch.Size = New System.Drawing.Size(515, 38)
        Me.PBarBatch.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.gcOption)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(351, 636)
        Me.PanelControl1.TabIndex = 24
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LblCloseDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LblBizDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 224)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(347, 410)
        Me.GroupControl1.TabIndex = 18
        Me.GroupControl1.Text = "Status"
        '
        'LblCloseDate
        '
        Me.LblCloseDate.Location = New System.Drawing.Point(144, 65)
        Me.LblCloseDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblCloseDate.Name = "LblCloseDate"
        Me.LblCloseDate.Size = New System.Drawing.Size(64, 16)
        Me.LblCloseDate.TabIndex = 11
        Me.LblCloseDate.Text = "1-Jan-3000"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 65)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl2.TabIndex = 10
        Me.LabelControl2.Text = "Last Close Date:"
        '
        'LblBizDate
        '
        Me.LblBizDate.Location = New System.Drawing.Point(144, 41)
        Me.LblBizDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblBizDate.Name = "LblBizDate"
        Me.LblBizDate.Size = New System.Drawing.Size(64, 16)
        Me.LblBizDate.TabIndex = 9
        Me.LblBizDate.Text = "1-Jan-3000"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Business Date:"
        '
        'gcOption
        '
        Me.gcOption.Controls.Add(Me.LblEndOfMonth)
        Me.gcOption.Controls.Add(Me.dtEndOfMonth)
        Me.gcOption.Controls.Add(Me.BtnStart)
        Me.gcOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcOption.Location = New System.Drawing.Point(2, 2)
        Me.gcOption.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.gcOption.Name = "gcOption"
        Me.gcOption.Size = New System.Drawing.Size(347, 222)
        Me.gcOption.TabIndex = 16
        Me.gcOption.Text = "Process Option"
        '
        'BtnStart
        '
        Me.BtnStart.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.BtnStart.Location = New System.Drawing.Point(123, 105)
        Me.BtnStart.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(133, 47)
        Me.BtnStart.TabIndex = 5
        Me.BtnStart.Text = "PROCESS"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        Me.PicLogo.TabIndex = 15
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 34)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(260, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Month End Batch Process Execution Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(240, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Month End Batch Processing"
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1245, 65)
        Me.pHeader.TabIndex = 22
        '
        'UcHomeMonthEndBatchProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.grpMsg)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeMonthEndBatchProcess"
        Me.Size = New System.Drawing.Size(1245, 701)
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMsg.ResumeLayout(False)
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndOfMonth.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEndOfMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPPgrBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PBarBatch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.gcOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOption.ResumeLayout(False)
        Me.gcOption.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpMsg As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListWarning As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LblEndOfMonth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEndOfMonth As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCProgress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RPPgrBar As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblPercent As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblMsg As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PBarBatch As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblBizDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcOption As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnStart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As Panel
    Friend WithEvents LblCloseDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
