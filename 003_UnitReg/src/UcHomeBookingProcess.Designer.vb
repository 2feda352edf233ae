<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeBookingProcess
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
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColqOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAltAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColOrderUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUPFrCharAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCpgUpFrAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUpfrontRebate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUpfrontGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColBankChargesAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColNetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColBaseCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LblUnprocessed = New DevExpress.XtraEditors.LabelControl()
        Me.LblProceesed = New DevExpress.XtraEditors.LabelControl()
        Me.pProcess = New DevExpress.XtraEditors.PanelControl()
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.lblValueDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtpValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.grpMsg = New DevExpress.XtraEditors.GroupControl()
        Me.ListWarning = New DevExpress.XtraEditors.ListBoxControl()
        Me.gvColCommGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pProcess.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMsg.SuspendLayout()
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "Status"
        Me.gvColStatus.MinWidth = 23
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 6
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
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 3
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
        Me.PicLogo.TabIndex = 4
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
        Me.LblHeaderDesc.Size = New System.Drawing.Size(225, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Booking Process Screen"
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
        Me.LblHeader.Size = New System.Drawing.Size(199, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Booking Process Screen"
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 143)
        Me.Grid_Data.MainView = Me.GridView
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(730, 388)
        Me.Grid_Data.TabIndex = 4
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'GridView
        '
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColqOrderID, Me.gvColqFundCode, Me.gvColqTrnCode, Me.gvColqAccountCode, Me.gccAltAccCode, Me.gccAccName, Me.gvColStatus, Me.gvColOrderUnits, Me.gvColPrice, Me.gvColProceed, Me.gvColTradeDate, Me.gvColValueDate, Me.gvColAgentCode, Me.gvColUPFrCharAmt, Me.gvColCpgUpFrAmt, Me.gvColUpfrontRebate, Me.gvColUpfrontGST, Me.gvColBankChargesAmt, Me.gvColNetProceed, Me.gvColBaseCommAmt, Me.gvColCommGST})
        Me.GridView.DetailHeight = 431
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.LightCyan
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.gvColStatus
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "U"
        Me.GridView.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.GridView.GridControl = Me.Grid_Data
        Me.GridView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OrderUnits", Me.gvColOrderUnits, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossProceed", Me.gvColProceed, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UPFrCharAmt", Me.gvColUPFrCharAmt, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BaseCommAmt", Me.gvColBaseCommAmt, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BankChargesAmt", Me.gvColBankChargesAmt, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UpfrontRebate", Me.gvColUpfrontRebate, "{0:n}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NetProceed", Me.gvColNetProceed, "{0:n}")})
        Me.GridView.Name = "GridView"
        Me.GridView.OptionsBehavior.Editable = False
        Me.GridView.OptionsView.ColumnAutoWidth = False
        Me.GridView.OptionsView.ShowFooter = True
        '
        'gvColqOrderID
        '
        Me.gvColqOrderID.Caption = "Order ID"
        Me.gvColqOrderID.FieldName = "qOrderID"
        Me.gvColqOrderID.MinWidth = 23
        Me.gvColqOrderID.Name = "gvColqOrderID"
        Me.gvColqOrderID.Visible = True
        Me.gvColqOrderID.VisibleIndex = 0
        Me.gvColqOrderID.Width = 87
        '
        'gvColqFundCode
        '
        Me.gvColqFundCode.Caption = "Fund Code"
        Me.gvColqFundCode.FieldName = "qFundCode"
        Me.gvColqFundCode.MinWidth = 23
        Me.gvColqFundCode.Name = "gvColqFundCode"
        Me.gvColqFundCode.Visible = True
        Me.gvColqFundCode.VisibleIndex = 1
        Me.gvColqFundCode.Width = 87
        '
        'gvColqTrnCode
        '
        Me.gvColqTrnCode.Caption = "Transaction Code"
        Me.gvColqTrnCode.FieldName = "qTrnCode"
        Me.gvColqTrnCode.MinWidth = 23
        Me.gvColqTrnCode.Name = "gvColqTrnCode"
        Me.gvColqTrnCode.Visible = True
        Me.gvColqTrnCode.VisibleIndex = 2
        Me.gvColqTrnCode.Width = 87
        '
        'gvColqAccountCode
        '
        Me.gvColqAccountCode.Caption = "Account Code"
        Me.gvColqAccountCode.FieldName = "qAccountCode"
        Me.gvColqAccountCode.MinWidth = 23
        Me.gvColqAccountCode.Name = "gvColqAccountCode"
        Me.gvColqAccountCode.Visible = True
        Me.gvColqAccountCode.VisibleIndex = 3
        Me.gvColqAccountCode.Width = 87
        '
        'gccAltAccCode
        '
        Me.gccAltAccCode.Caption = "Alt. Account Code"
        Me.gccAltAccCode.FieldName = "OriAccCode"
        Me.gccAltAccCode.MinWidth = 25
        Me.gccAltAccCode.Name = "gccAltAccCode"
        Me.gccAltAccCode.Visible = True
        Me.gccAltAccCode.VisibleIndex = 4
        Me.gccAltAccCode.Width = 94
        '
        'gccAccName
        '
        Me.gccAccName.Caption = "Account Name"
        Me.gccAccName.FieldName = "AccountName"
        Me.gccAccName.MinWidth = 25
        Me.gccAccName.Name = "gccAccName"
        Me.gccAccName.Visible = True
        Me.gccAccName.VisibleIndex = 5
        Me.gccAccName.Width = 94
        '
        'gvColOrderUnits
        '
        Me.gvColOrderUnits.Caption = "Order Units"
        Me.gvColOrderUnits.DisplayFormat.FormatString = "{0:n}"
        Me.gvColOrderUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColOrderUnits.FieldName = "OrderUnits"
        Me.gvColOrderUnits.MinWidth = 23
        Me.gvColOrderUnits.Name = "gvColOrderUnits"
        Me.gvColOrderUnits.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OrderUnits", "{0:n}")})
        Me.gvColOrderUnits.Visible = True
        Me.gvColOrderUnits.VisibleIndex = 7
        Me.gvColOrderUnits.Width = 87
        '
        'gvColPrice
        '
        Me.gvColPrice.Caption = "Price"
        Me.gvColPrice.DisplayFormat.FormatString = "{0:n}"
        Me.gvColPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColPrice.FieldName = "OrderPrice"
        Me.gvColPrice.MinWidth = 23
        Me.gvColPrice.Name = "gvColPrice"
        Me.gvColPrice.Visible = True
        Me.gvColPrice.VisibleIndex = 8
        Me.gvColPrice.Width = 87
        '
        'gvColProceed
        '
        Me.gvColProceed.Caption = "Gross Proceed"
        Me.gvColProceed.DisplayFormat.FormatString = "{0:n}"
        Me.gvColProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColProceed.FieldName = "GrossProceed"
        Me.gvColProceed.MinWidth = 23
        Me.gvColProceed.Name = "gvColProceed"
        Me.gvColProceed.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossProceed", "{0:n}")})
        Me.gvColProceed.Visible = True
        Me.gvColProceed.VisibleIndex = 9
        Me.gvColProceed.Width = 87
        '
        'gvColTradeDate
        '
        Me.gvColTradeDate.Caption = "Trade Date"
        Me.gvColTradeDate.FieldName = "TradeDate"
        Me.gvColTradeDate.MinWidth = 23
        Me.gvColTradeDate.Name = "gvColTradeDate"
        Me.gvColTradeDate.Visible = True
        Me.gvColTradeDate.VisibleIndex = 10
        Me.gvColTradeDate.Width = 87
        '
        'gvColValueDate
        '
        Me.gvColValueDate.Caption = "Value Date"
        Me.gvColValueDate.FieldName = "ValueDate"
        Me.gvColValueDate.MinWidth = 23
        Me.gvColValueDate.Name = "gvColValueDate"
        Me.gvColValueDate.Visible = True
        Me.gvColValueDate.VisibleIndex = 11
        Me.gvColValueDate.Width = 87
        '
        'gvColAgentCode
        '
        Me.gvColAgentCode.Caption = "Agent Code"
        Me.gvColAgentCode.FieldName = "qAgentCode"
        Me.gvColAgentCode.MinWidth = 23
        Me.gvColAgentCode.Name = "gvColAgentCode"
        Me.gvColAgentCode.Visible = True
        Me.gvColAgentCode.VisibleIndex = 12
        Me.gvColAgentCode.Width = 87
        '
        'gvColUPFrCharAmt
        '
        Me.gvColUPFrCharAmt.Caption = "UPFr Charge Amount"
        Me.gvColUPFrCharAmt.DisplayFormat.FormatString = "{0:n}"
        Me.gvColUPFrCharAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUPFrCharAmt.FieldName = "UPFrCharAmt"
        Me.gvColUPFrCharAmt.MinWidth = 23
        Me.gvColUPFrCharAmt.Name = "gvColUPFrCharAmt"
        Me.gvColUPFrCharAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UPFrCharAmt", "{0:n}")})
        Me.gvColUPFrCharAmt.Visible = True
        Me.gvColUPFrCharAmt.VisibleIndex = 13
        Me.gvColUPFrCharAmt.Width = 87
        '
        'gvColCpgUpFrAmt
        '
        Me.gvColCpgUpFrAmt.Caption = "Campaign UPFr Amt"
        Me.gvColCpgUpFrAmt.DisplayFormat.FormatString = "{0:n}"
        Me.gvColCpgUpFrAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColCpgUpFrAmt.FieldName = "CpgUpFrAmt"
        Me.gvColCpgUpFrAmt.MinWidth = 25
        Me.gvColCpgUpFrAmt.Name = "gvColCpgUpFrAmt"
        Me.gvColCpgUpFrAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CpgUpFrAmt", "{0:n}")})
        Me.gvColCpgUpFrAmt.Visible = True
        Me.gvColCpgUpFrAmt.VisibleIndex = 14
        Me.gvColCpgUpFrAmt.Width = 94
        '
        'gvColUpfrontRebate
        '
        Me.gvColUpfrontRebate.Caption = "Upfront Rebate"
        Me.gvColUpfrontRebate.DisplayFormat.FormatString = "{0:n}"
        Me.gvColUpfrontRebate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUpfrontRebate.FieldName = "UpfrontRebate"
        Me.gvColUpfrontRebate.MinWidth = 23
        Me.gvColUpfrontRebate.Name = "gvColUpfrontRebate"
        Me.gvColUpfrontRebate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UpfrontRebate", "{0:n}")})
        Me.gvColUpfrontRebate.Visible = True
        Me.gvColUpfrontRebate.VisibleIndex = 15
        Me.gvColUpfrontRebate.Width = 87
        '
        'gvColUpfrontGST
        '
        Me.gvColUpfrontGST.Caption = "Upfront Tax"
        Me.gvColUpfrontGST.DisplayFormat.FormatString = "{0:n}"
        Me.gvColUpfrontGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUpfrontGST.FieldName = "GSTAmount"
        Me.gvColUpfrontGST.MinWidth = 25
        Me.gvColUpfrontGST.Name = "gvColUpfrontGST"
        Me.gvColUpfrontGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GSTAmount", "{0:n}")})
        Me.gvColUpfrontGST.Visible = True
        Me.gvColUpfrontGST.VisibleIndex = 16
        Me.gvColUpfrontGST.Width = 94
        '
        'gvColBankChargesAmt
        '
        Me.gvColBankChargesAmt.Caption = "Bank Charges"
        Me.gvColBankChargesAmt.DisplayFormat.FormatString = "{0:n}"
        Me.gvColBankChargesAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColBankChargesAmt.FieldName = "BankChargesAmt"
        Me.gvColBankChargesAmt.MinWidth = 23
        Me.gvColBankChargesAmt.Name = "gvColBankChargesAmt"
        Me.gvColBankChargesAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BankChargesAmt", "{0:n}")})
        Me.gvColBankChargesAmt.Visible = True
        Me.gvColBankChargesAmt.VisibleIndex = 17
        Me.gvColBankChargesAmt.Width = 87
        '
        'gvColNetProceed
        '
        Me.gvColNetProceed.Caption = "Net Proceed"
        Me.gvColNetProceed.DisplayFormat.FormatString = "{0:n}"
        Me.gvColNetProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColNetProceed.FieldName = "NetProceed"
        Me.gvColNetProceed.MinWidth = 23
        Me.gvColNetProceed.Name = "gvColNetProceed"
        Me.gvColNetProceed.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NetProceed", "{0:n}")})
        Me.gvColNetProceed.Visible = True
        Me.gvColNetProceed.VisibleIndex = 18
        Me.gvColNetProceed.Width = 87
        '
        'gvColBaseCommAmt
        '
        Me.gvColBaseCommAmt.Caption = "Base Commission Amount"
        Me.gvColBaseCommAmt.DisplayFormat.FormatString = "{0:n}"
        Me.gvColBaseCommAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColBaseCommAmt.FieldName = "BaseCommAmt"
        Me.gvColBaseCommAmt.MinWidth = 23
        Me.gvColBaseCommAmt.Name = "gvColBaseCommAmt"
        Me.gvColBaseCommAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BaseCommAmt", "{0:n}")})
        Me.gvColBaseCommAmt.Visible = True
        Me.gvColBaseCommAmt.VisibleIndex = 19
        Me.gvColBaseCommAmt.Width = 87
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LblUnprocessed)
        Me.PanelControl1.Controls.Add(Me.LblProceesed)
        Me.PanelControl1.Controls.Add(Me.pProcess)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 531)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(730, 70)
        Me.PanelControl1.TabIndex = 21
        '
        'LblUnprocessed
        '
        Me.LblUnprocessed.Location = New System.Drawing.Point(58, 12)
        Me.LblUnprocessed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblUnprocessed.Name = "LblUnprocessed"
        Me.LblUnprocessed.Size = New System.Drawing.Size(73, 16)
        Me.LblUnprocessed.TabIndex = 4
        Me.LblUnprocessed.Text = "Unprocessed"
        '
        'LblProceesed
        '
        Me.LblProceesed.Location = New System.Drawing.Point(58, 36)
        Me.LblProceesed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblProceesed.Name = "LblProceesed"
        Me.LblProceesed.Size = New System.Drawing.Size(58, 16)
        Me.LblProceesed.TabIndex = 3
        Me.LblProceesed.Text = "Processed"
        '
        'pProcess
        '
        Me.pProcess.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pProcess.Controls.Add(Me.BtnProcess)
        Me.pProcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.pProcess.Location = New System.Drawing.Point(529, 2)
        Me.pProcess.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pProcess.Name = "pProcess"
        Me.pProcess.Size = New System.Drawing.Size(199, 66)
        Me.pProcess.TabIndex = 2
        '
        'BtnProcess
        '
        Me.BtnProcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnProcess.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.BtnProcess.Location = New System.Drawing.Point(66, 0)
        Me.BtnProcess.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(133, 66)
        ToolTipTitleItem3.Text = "Process"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Click to run the Booking Process"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BtnProcess.SuperTip = SuperToolTip3
        Me.BtnProcess.TabIndex = 5
        Me.BtnProcess.Text = "Process"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmbFundCode)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.lblValueDate)
        Me.PanelControl2.Controls.Add(Me.dtpValueDate)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(730, 78)
        Me.PanelControl2.TabIndex = 22
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(148, 48)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, SerializableAppearanceObject4, SerializableAppearanceObject5, SerializableAppearanceObject6, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 408
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem4.Text = "Fund Code"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Please Select Fund Code"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.cmbFundCode.SuperTip = SuperToolTip4
        Me.cmbFundCode.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(58, 51)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "Fund Code:"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnRefresh)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3.Location = New System.Drawing.Point(529, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(199, 74)
        Me.PanelControl3.TabIndex = 5
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnRefresh.ImageOptions.Image = My.Resources.Resources.Fendaren_ListAll
        Me.btnRefresh.Location = New System.Drawing.Point(66, 0)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(133, 74)
        ToolTipTitleItem5.Text = "Refresh"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Click to Refresh the Listing"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnRefresh.SuperTip = SuperToolTip5
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        '
        'lblValueDate
        '
        Me.lblValueDate.Location = New System.Drawing.Point(58, 23)
        Me.lblValueDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblValueDate.Name = "lblValueDate"
        Me.lblValueDate.Size = New System.Drawing.Size(67, 16)
        Me.lblValueDate.TabIndex = 3
        Me.lblValueDate.Text = "Value Date:"
        '
        'dtpValueDate
        '
        Me.dtpValueDate.EditValue = Nothing
        Me.dtpValueDate.Location = New System.Drawing.Point(148, 20)
        Me.dtpValueDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpValueDate.Name = "dtpValueDate"
        Me.dtpValueDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpValueDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpValueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpValueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpValueDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem6.Text = "Value Date"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Please Enter Value Date"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.dtpValueDate.SuperTip = SuperToolTip6
        Me.dtpValueDate.TabIndex = 1
        '
        'grpMsg
        '
        Me.grpMsg.Controls.Add(Me.ListWarning)
        Me.grpMsg.Dock = System.Windows.Forms.DockStyle.Right
        Me.grpMsg.Location = New System.Drawing.Point(730, 65)
        Me.grpMsg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpMsg.Name = "grpMsg"
        Me.grpMsg.Size = New System.Drawing.Size(370, 536)
        Me.grpMsg.TabIndex = 23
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
        Me.ListWarning.Size = New System.Drawing.Size(366, 506)
        Me.ListWarning.TabIndex = 1
        '
        'gvColCommGST
        '
        Me.gvColCommGST.Caption = "Base Comm. Tax"
        Me.gvColCommGST.DisplayFormat.FormatString = "{0:n}"
        Me.gvColCommGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColCommGST.FieldName = "CommGST"
        Me.gvColCommGST.MinWidth = 25
        Me.gvColCommGST.Name = "gvColCommGST"
        Me.gvColCommGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CommGST", "{0:n}")})
        Me.gvColCommGST.Visible = True
        Me.gvColCommGST.VisibleIndex = 20
        Me.gvColCommGST.Width = 94
        '
        'UcHomeBookingProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.grpMsg)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcHomeBookingProcess"
        Me.Size = New System.Drawing.Size(1100, 601)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pProcess.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.dtpValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMsg.ResumeLayout(False)
        CType(Me.ListWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pHeader As Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColqOrderID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColOrderUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTradeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColUPFrCharAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColBaseCommAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColBankChargesAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColUpfrontRebate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColNetProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pProcess As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblUnprocessed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblProceesed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblValueDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpValueDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpMsg As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListWarning As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents gccAltAccCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCpgUpFrAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColUpfrontGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCommGST As DevExpress.XtraGrid.Columns.GridColumn
End Class
