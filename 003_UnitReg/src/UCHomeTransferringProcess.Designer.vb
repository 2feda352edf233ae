<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCHomeTransferringProcess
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCHomeTransferringProcess))
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColAgentTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTransferFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTransferFeeGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExcludeCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvFullTransfer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.BtnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.pProcess = New DevExpress.XtraEditors.PanelControl()
        Me.pFooter = New DevExpress.XtraEditors.PanelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pProcess.SuspendLayout()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFooter.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvColStatus
        '
        Me.gvColStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColStatus.AppearanceHeader.Options.UseFont = True
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "status"
        Me.gvColStatus.MinWidth = 23
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 12
        Me.gvColStatus.Width = 87
        '
        'gvColUnits
        '
        Me.gvColUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColUnits.AppearanceHeader.Options.UseFont = True
        Me.gvColUnits.Caption = "Units"
        Me.gvColUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gvColUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUnits.FieldName = "Units"
        Me.gvColUnits.MinWidth = 23
        Me.gvColUnits.Name = "gvColUnits"
        Me.gvColUnits.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Units", "n2")})
        Me.gvColUnits.Visible = True
        Me.gvColUnits.VisibleIndex = 8
        Me.gvColUnits.Width = 87
        '
        'gvColValueDate
        '
        Me.gvColValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColValueDate.AppearanceHeader.Options.UseFont = True
        Me.gvColValueDate.Caption = "Value Date"
        Me.gvColValueDate.FieldName = "ValueDate"
        Me.gvColValueDate.MinWidth = 23
        Me.gvColValueDate.Name = "gvColValueDate"
        Me.gvColValueDate.Visible = True
        Me.gvColValueDate.VisibleIndex = 7
        Me.gvColValueDate.Width = 87
        '
        'gvColAccDate
        '
        Me.gvColAccDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccDate.AppearanceHeader.Options.UseFont = True
        Me.gvColAccDate.Caption = "Acc Date"
        Me.gvColAccDate.FieldName = "AccDate"
        Me.gvColAccDate.MinWidth = 23
        Me.gvColAccDate.Name = "gvColAccDate"
        Me.gvColAccDate.Visible = True
        Me.gvColAccDate.VisibleIndex = 6
        Me.gvColAccDate.Width = 87
        '
        'gvColAccountTo
        '
        Me.gvColAccountTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccountTo.AppearanceHeader.Options.UseFont = True
        Me.gvColAccountTo.Caption = "Account To"
        Me.gvColAccountTo.FieldName = "AccountTo"
        Me.gvColAccountTo.MinWidth = 23
        Me.gvColAccountTo.Name = "gvColAccountTo"
        Me.gvColAccountTo.Visible = True
        Me.gvColAccountTo.VisibleIndex = 4
        Me.gvColAccountTo.Width = 87
        '
        'gvColAgentFrom
        '
        Me.gvColAgentFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAgentFrom.AppearanceHeader.Options.UseFont = True
        Me.gvColAgentFrom.Caption = "Agent From"
        Me.gvColAgentFrom.FieldName = "AgentFrom"
        Me.gvColAgentFrom.MinWidth = 23
        Me.gvColAgentFrom.Name = "gvColAgentFrom"
        Me.gvColAgentFrom.Visible = True
        Me.gvColAgentFrom.VisibleIndex = 3
        Me.gvColAgentFrom.Width = 87
        '
        'gvColAccountFrom
        '
        Me.gvColAccountFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccountFrom.AppearanceHeader.Options.UseFont = True
        Me.gvColAccountFrom.Caption = "Account From"
        Me.gvColAccountFrom.FieldName = "AccountFrom"
        Me.gvColAccountFrom.MinWidth = 23
        Me.gvColAccountFrom.Name = "gvColAccountFrom"
        Me.gvColAccountFrom.Visible = True
        Me.gvColAccountFrom.VisibleIndex = 2
        Me.gvColAccountFrom.Width = 87
        '
        'gvColqFundCode
        '
        Me.gvColqFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColqFundCode.AppearanceHeader.Options.UseFont = True
        Me.gvColqFundCode.Caption = "Fund Code"
        Me.gvColqFundCode.FieldName = "qFundCode"
        Me.gvColqFundCode.MinWidth = 23
        Me.gvColqFundCode.Name = "gvColqFundCode"
        Me.gvColqFundCode.Visible = True
        Me.gvColqFundCode.VisibleIndex = 1
        Me.gvColqFundCode.Width = 87
        '
        'gvColqTranID
        '
        Me.gvColqTranID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColqTranID.AppearanceHeader.Options.UseFont = True
        Me.gvColqTranID.Caption = "Transfer ID"
        Me.gvColqTranID.FieldName = "qTranID"
        Me.gvColqTranID.MinWidth = 23
        Me.gvColqTranID.Name = "gvColqTranID"
        Me.gvColqTranID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.gvColqTranID.Visible = True
        Me.gvColqTranID.VisibleIndex = 0
        Me.gvColqTranID.Width = 87
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColqTranID, Me.gvColqFundCode, Me.gvColAccountFrom, Me.gvColAgentFrom, Me.gvColAccountTo, Me.gvColAgentTo, Me.gvColAccDate, Me.gvColValueDate, Me.gvColUnits, Me.gvColValue, Me.gvColTransferFee, Me.gvColTransferFeeGST, Me.gvColStatus, Me.gvExcludeCost, Me.gvFullTransfer})
        Me.GridView1.DetailHeight = 431
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.LightCyan
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.gvColStatus
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "U "
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsEditForm.PopupEditFormWidth = 933
        Me.GridView1.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        '
        'gvColAgentTo
        '
        Me.gvColAgentTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAgentTo.AppearanceHeader.Options.UseFont = True
        Me.gvColAgentTo.Caption = "Agent To"
        Me.gvColAgentTo.FieldName = "AgentTo"
        Me.gvColAgentTo.MinWidth = 24
        Me.gvColAgentTo.Name = "gvColAgentTo"
        Me.gvColAgentTo.Visible = True
        Me.gvColAgentTo.VisibleIndex = 5
        Me.gvColAgentTo.Width = 94
        '
        'gvColValue
        '
        Me.gvColValue.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColValue.AppearanceHeader.Options.UseFont = True
        Me.gvColValue.Caption = "Value"
        Me.gvColValue.DisplayFormat.FormatString = "{0:n}"
        Me.gvColValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColValue.FieldName = "Value"
        Me.gvColValue.MinWidth = 23
        Me.gvColValue.Name = "gvColValue"
        Me.gvColValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Value", "n2")})
        Me.gvColValue.Visible = True
        Me.gvColValue.VisibleIndex = 9
        Me.gvColValue.Width = 87
        '
        'gvColTransferFee
        '
        Me.gvColTransferFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColTransferFee.AppearanceHeader.Options.UseFont = True
        Me.gvColTransferFee.Caption = "Transfer Fee"
        Me.gvColTransferFee.DisplayFormat.FormatString = "{0:n}"
        Me.gvColTransferFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTransferFee.FieldName = "TransferFee"
        Me.gvColTransferFee.MinWidth = 25
        Me.gvColTransferFee.Name = "gvColTransferFee"
        Me.gvColTransferFee.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TransferFee", "n2")})
        Me.gvColTransferFee.Visible = True
        Me.gvColTransferFee.VisibleIndex = 10
        Me.gvColTransferFee.Width = 87
        '
        'gvColTransferFeeGST
        '
        Me.gvColTransferFeeGST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColTransferFeeGST.AppearanceHeader.Options.UseFont = True
        Me.gvColTransferFeeGST.Caption = "Transfer Fee Tax"
        Me.gvColTransferFeeGST.DisplayFormat.FormatString = "{0:n}"
        Me.gvColTransferFeeGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTransferFeeGST.FieldName = "TransferFeeGST"
        Me.gvColTransferFeeGST.MinWidth = 25
        Me.gvColTransferFeeGST.Name = "gvColTransferFeeGST"
        Me.gvColTransferFeeGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TransferFeeGST", "n2")})
        Me.gvColTransferFeeGST.Visible = True
        Me.gvColTransferFeeGST.VisibleIndex = 11
        Me.gvColTransferFeeGST.Width = 87
        '
        'gvExcludeCost
        '
        Me.gvExcludeCost.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvExcludeCost.AppearanceHeader.Options.UseFont = True
        Me.gvExcludeCost.Caption = "Without Cost"
        Me.gvExcludeCost.FieldName = "ExcludeCost"
        Me.gvExcludeCost.MinWidth = 24
        Me.gvExcludeCost.Name = "gvExcludeCost"
        Me.gvExcludeCost.Visible = True
        Me.gvExcludeCost.VisibleIndex = 13
        Me.gvExcludeCost.Width = 94
        '
        'gvFullTransfer
        '
        Me.gvFullTransfer.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvFullTransfer.AppearanceHeader.Options.UseFont = True
        Me.gvFullTransfer.Caption = "Full Transfer"
        Me.gvFullTransfer.FieldName = "FullTransfer"
        Me.gvFullTransfer.MinWidth = 23
        Me.gvFullTransfer.Name = "gvFullTransfer"
        Me.gvFullTransfer.Visible = True
        Me.gvFullTransfer.VisibleIndex = 14
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 65)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(990, 448)
        Me.Grid_Data.TabIndex = 23
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BtnRefresh
        '
        Me.BtnRefresh.ImageOptions.Image = CType(ComponentResourceManager.GetObject("BtnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnRefresh.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnRefresh.Location = New System.Drawing.Point(4, 4)
        Me.BtnRefresh.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(148, 87)
        Me.BtnRefresh.TabIndex = 2
        Me.BtnRefresh.Text = "Refresh"
        '
        'BtnProcess
        '
        Me.BtnProcess.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.BtnProcess.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnProcess.Location = New System.Drawing.Point(158, 4)
        Me.BtnProcess.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(155, 87)
        Me.BtnProcess.TabIndex = 1
        Me.BtnProcess.Text = "Process"
        '
        'pProcess
        '
        Me.pProcess.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pProcess.Controls.Add(Me.BtnRefresh)
        Me.pProcess.Controls.Add(Me.BtnProcess)
        Me.pProcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.pProcess.Location = New System.Drawing.Point(666, 2)
        Me.pProcess.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pProcess.Name = "pProcess"
        Me.pProcess.Size = New System.Drawing.Size(322, 93)
        Me.pProcess.TabIndex = 3
        '
        'pFooter
        '
        Me.pFooter.Controls.Add(Me.pProcess)
        Me.pFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pFooter.Location = New System.Drawing.Point(0, 513)
        Me.pFooter.Margin = New System.Windows.Forms.Padding(4)
        Me.pFooter.Name = "pFooter"
        Me.pFooter.Size = New System.Drawing.Size(990, 97)
        Me.pFooter.TabIndex = 22
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        Me.PicLogo.TabIndex = 3
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 34)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(250, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Transferring Process Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(171, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Transferring Process"
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(990, 65)
        Me.pHeader.TabIndex = 21
        '
        'UCHomeTransferringProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.pFooter)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "UCHomeTransferringProcess"
        Me.Size = New System.Drawing.Size(990, 610)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pProcess.ResumeLayout(False)
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFooter.ResumeLayout(False)
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gvColUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColAgentTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents BtnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pProcess As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents gvExcludeCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvFullTransfer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTransferFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTransferFeeGST As DevExpress.XtraGrid.Columns.GridColumn
End Class
