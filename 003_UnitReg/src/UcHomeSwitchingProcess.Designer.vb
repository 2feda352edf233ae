<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeSwitchingProcess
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeSwitchingProcess))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pFooter = New DevExpress.XtraEditors.PanelControl()
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColqSwitchID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqFundFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvAccDateTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueDateTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqFundTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUnitTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUPFrCharRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColSwitchFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvStatusTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvFullSwitch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grpMsg = New DevExpress.XtraEditors.GroupControl()
        Me.ListWarning = New DevExpress.XtraEditors.ListBoxControl()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFooter.SuspendLayout()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMsg.SuspendLayout()
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status (From)"
        Me.gvColStatus.FieldName = "status"
        Me.gvColStatus.MinWidth = 23
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 14
        Me.gvColStatus.Width = 87
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 3
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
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
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 35)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(232, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Switching Process Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(149, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Switching Process"
        '
        'pFooter
        '
        Me.pFooter.Controls.Add(Me.BtnProcess)
        Me.pFooter.Controls.Add(Me.BtnRefresh)
        Me.pFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pFooter.Location = New System.Drawing.Point(0, 534)
        Me.pFooter.Margin = New System.Windows.Forms.Padding(4)
        Me.pFooter.Name = "pFooter"
        Me.pFooter.Size = New System.Drawing.Size(730, 66)
        Me.pFooter.TabIndex = 4
        '
        'BtnProcess
        '
        Me.BtnProcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnProcess.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.BtnProcess.Location = New System.Drawing.Point(462, 2)
        Me.BtnProcess.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(133, 62)
        Me.BtnProcess.TabIndex = 1
        Me.BtnProcess.Text = "Process"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnRefresh.ImageOptions.Image = CType(resources.GetObject("BtnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnRefresh.Location = New System.Drawing.Point(595, 2)
        Me.BtnRefresh.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(133, 62)
        Me.BtnRefresh.TabIndex = 2
        Me.BtnRefresh.Text = "Refresh"
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 65)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(730, 469)
        Me.Grid_Data.TabIndex = 20
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColqSwitchID, Me.gvColqAccountCode, Me.gvColqAgentCode, Me.gvColAccDate, Me.gvColValueDate, Me.gvColqFundFrom, Me.gvCol, Me.gvAccDateTo, Me.gvColValueDateTo, Me.gvColqFundTo, Me.gvColUnitTo, Me.gvColValueFrom, Me.gvColUPFrCharRate, Me.gvColSwitchFee, Me.gvColStatus, Me.gvStatusTo, Me.gvFullSwitch})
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
        Me.GridView1.OptionsEditForm.PopupEditFormWidth = 467
        Me.GridView1.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        '
        'gvColqSwitchID
        '
        Me.gvColqSwitchID.Caption = "Switch ID"
        Me.gvColqSwitchID.FieldName = "qSwitchID"
        Me.gvColqSwitchID.MinWidth = 23
        Me.gvColqSwitchID.Name = "gvColqSwitchID"
        Me.gvColqSwitchID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "", CType(resources.GetObject("gvColqSwitchID.Summary"), String))})
        Me.gvColqSwitchID.Visible = True
        Me.gvColqSwitchID.VisibleIndex = 0
        Me.gvColqSwitchID.Width = 87
        '
        'gvColqAccountCode
        '
        Me.gvColqAccountCode.Caption = "Account Code"
        Me.gvColqAccountCode.FieldName = "qAccountCode"
        Me.gvColqAccountCode.MinWidth = 23
        Me.gvColqAccountCode.Name = "gvColqAccountCode"
        Me.gvColqAccountCode.Visible = True
        Me.gvColqAccountCode.VisibleIndex = 1
        Me.gvColqAccountCode.Width = 87
        '
        'gvColqAgentCode
        '
        Me.gvColqAgentCode.Caption = "Agent Code"
        Me.gvColqAgentCode.FieldName = "qAgentCode"
        Me.gvColqAgentCode.MinWidth = 23
        Me.gvColqAgentCode.Name = "gvColqAgentCode"
        Me.gvColqAgentCode.Visible = True
        Me.gvColqAgentCode.VisibleIndex = 2
        Me.gvColqAgentCode.Width = 87
        '
        'gvColAccDate
        '
        Me.gvColAccDate.Caption = "Acc Date (From)"
        Me.gvColAccDate.FieldName = "AccDate"
        Me.gvColAccDate.MinWidth = 23
        Me.gvColAccDate.Name = "gvColAccDate"
        Me.gvColAccDate.Visible = True
        Me.gvColAccDate.VisibleIndex = 5
        Me.gvColAccDate.Width = 87
        '
        'gvColValueDate
        '
        Me.gvColValueDate.Caption = "Value Date (From)"
        Me.gvColValueDate.FieldName = "ValueDate"
        Me.gvColValueDate.MinWidth = 23
        Me.gvColValueDate.Name = "gvColValueDate"
        Me.gvColValueDate.Visible = True
        Me.gvColValueDate.VisibleIndex = 6
        Me.gvColValueDate.Width = 87
        '
        'gvColqFundFrom
        '
        Me.gvColqFundFrom.Caption = "Fund (From)"
        Me.gvColqFundFrom.FieldName = "qFundFrom"
        Me.gvColqFundFrom.MinWidth = 23
        Me.gvColqFundFrom.Name = "gvColqFundFrom"
        Me.gvColqFundFrom.Visible = True
        Me.gvColqFundFrom.VisibleIndex = 3
        Me.gvColqFundFrom.Width = 87
        '
        'gvCol
        '
        Me.gvCol.Caption = "Unit (From)"
        Me.gvCol.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gvCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvCol.FieldName = "UnitFrom"
        Me.gvCol.MinWidth = 23
        Me.gvCol.Name = "gvCol"
        Me.gvCol.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", CType(resources.GetObject("gvCol.Summary"), String))})
        Me.gvCol.Visible = True
        Me.gvCol.VisibleIndex = 9
        Me.gvCol.Width = 87
        '
        'gvAccDateTo
        '
        Me.gvAccDateTo.Caption = "Acc Date (To)"
        Me.gvAccDateTo.FieldName = "AccDateTo"
        Me.gvAccDateTo.MinWidth = 24
        Me.gvAccDateTo.Name = "gvAccDateTo"
        Me.gvAccDateTo.Visible = True
        Me.gvAccDateTo.VisibleIndex = 7
        Me.gvAccDateTo.Width = 94
        '
        'gvColValueDateTo
        '
        Me.gvColValueDateTo.Caption = "Value Date (To)"
        Me.gvColValueDateTo.FieldName = "ValueDateTo"
        Me.gvColValueDateTo.MinWidth = 24
        Me.gvColValueDateTo.Name = "gvColValueDateTo"
        Me.gvColValueDateTo.Visible = True
        Me.gvColValueDateTo.VisibleIndex = 8
        Me.gvColValueDateTo.Width = 94
        '
        'gvColqFundTo
        '
        Me.gvColqFundTo.Caption = "Fund (To)"
        Me.gvColqFundTo.FieldName = "qFundTo"
        Me.gvColqFundTo.MinWidth = 23
        Me.gvColqFundTo.Name = "gvColqFundTo"
        Me.gvColqFundTo.Visible = True
        Me.gvColqFundTo.VisibleIndex = 4
        Me.gvColqFundTo.Width = 87
        '
        'gvColUnitTo
        '
        Me.gvColUnitTo.Caption = "Unit (To)"
        Me.gvColUnitTo.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gvColUnitTo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUnitTo.FieldName = "UnitTo"
        Me.gvColUnitTo.MinWidth = 23
        Me.gvColUnitTo.Name = "gvColUnitTo"
        Me.gvColUnitTo.Visible = True
        Me.gvColUnitTo.VisibleIndex = 10
        Me.gvColUnitTo.Width = 87
        '
        'gvColValueFrom
        '
        Me.gvColValueFrom.Caption = "Value From"
        Me.gvColValueFrom.DisplayFormat.FormatString = "{0:n}"
        Me.gvColValueFrom.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColValueFrom.FieldName = "ValueFrom"
        Me.gvColValueFrom.MinWidth = 23
        Me.gvColValueFrom.Name = "gvColValueFrom"
        Me.gvColValueFrom.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", CType(resources.GetObject("gvColValueFrom.Summary"), String))})
        Me.gvColValueFrom.Visible = True
        Me.gvColValueFrom.VisibleIndex = 11
        Me.gvColValueFrom.Width = 87
        '
        'gvColUPFrCharRate
        '
        Me.gvColUPFrCharRate.Caption = "Upfront Rate"
        Me.gvColUPFrCharRate.DisplayFormat.FormatString = "p2"
        Me.gvColUPFrCharRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUPFrCharRate.FieldName = "UPFrCharRate"
        Me.gvColUPFrCharRate.MinWidth = 25
        Me.gvColUPFrCharRate.Name = "gvColUPFrCharRate"
        Me.gvColUPFrCharRate.Visible = True
        Me.gvColUPFrCharRate.VisibleIndex = 12
        Me.gvColUPFrCharRate.Width = 44
        '
        'gvColSwitchFee
        '
        Me.gvColSwitchFee.Caption = "Switch Fee"
        Me.gvColSwitchFee.DisplayFormat.FormatString = "{0:n}"
        Me.gvColSwitchFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColSwitchFee.FieldName = "SwitchFee"
        Me.gvColSwitchFee.MinWidth = 23
        Me.gvColSwitchFee.Name = "gvColSwitchFee"
        Me.gvColSwitchFee.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", CType(resources.GetObject("gvColSwitchFee.Summary"), String))})
        Me.gvColSwitchFee.Visible = True
        Me.gvColSwitchFee.VisibleIndex = 13
        Me.gvColSwitchFee.Width = 87
        '
        'gvStatusTo
        '
        Me.gvStatusTo.Caption = "Status (To)"
        Me.gvStatusTo.FieldName = "statusTo"
        Me.gvStatusTo.MinWidth = 24
        Me.gvStatusTo.Name = "gvStatusTo"
        Me.gvStatusTo.Visible = True
        Me.gvStatusTo.VisibleIndex = 15
        Me.gvStatusTo.Width = 94
        '
        'gvFullSwitch
        '
        Me.gvFullSwitch.Caption = "Full Switch"
        Me.gvFullSwitch.FieldName = "FullSwitch"
        Me.gvFullSwitch.MinWidth = 23
        Me.gvFullSwitch.Name = "gvFullSwitch"
        Me.gvFullSwitch.Visible = True
        Me.gvFullSwitch.VisibleIndex = 16
        '
        'grpMsg
        '
        Me.grpMsg.Controls.Add(Me.ListWarning)
        Me.grpMsg.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpMsg.Location = New System.Drawing.Point(730, 65)
        Me.grpMsg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpMsg.Name = "grpMsg"
        Me.grpMsg.Size = New System.Drawing.Size(370, 535)
        Me.grpMsg.TabIndex = 24
        Me.grpMsg.Text = "Message(s)"
        '
        'ListWarning
        '
        Me.ListWarning.Appearance.Options.UseTextOptions = True
        Me.ListWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ListWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListWarning.Location = New System.Drawing.Point(2, 28)
        Me.ListWarning.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListWarning.Name = "ListWarning"
        Me.ListWarning.Size = New System.Drawing.Size(366, 505)
        Me.ListWarning.TabIndex = 1
        '
        'UcHomeSwitchingProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.pFooter)
        Me.Controls.Add(Me.grpMsg)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "UcHomeSwitchingProcess"
        Me.Size = New System.Drawing.Size(1100, 600)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFooter.ResumeLayout(False)
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMsg.ResumeLayout(False)
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As Windows.Forms.Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColqSwitchID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqFundFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqFundTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColUnitTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSwitchFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvAccDateTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueDateTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvStatusTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvFullSwitch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpMsg As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListWarning As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents gvColUPFrCharRate As DevExpress.XtraGrid.Columns.GridColumn
End Class
