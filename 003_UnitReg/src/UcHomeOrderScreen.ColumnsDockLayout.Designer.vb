Partial Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeColumnsDockLayout()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ContainerTabedGroup As DevExpress.XtraBars.Docking2010.Views.Tabbed.DockingContainer = New DevExpress.XtraBars.Docking2010.Views.Tabbed.DockingContainer()
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.Lavender
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject2.BackColor = System.Drawing.Color.Lavender
        SerializableAppearanceObject2.Options.UseBackColor = True
        SerializableAppearanceObject3.BackColor = System.Drawing.Color.Lavender
        SerializableAppearanceObject3.Options.UseBackColor = True
        SerializableAppearanceObject4.BackColor = System.Drawing.Color.Lavender
        SerializableAppearanceObject4.Options.UseBackColor = True
        '
        'RPBtnDelete
        '
        Me.RPBtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Cancel", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RPBtnDelete.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RPBtnDelete.Name = "RPBtnDelete"
        Me.RPBtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'gccAccountCode
        '
        Me.gccAccountCode.Caption = "Account Code"
        Me.gccAccountCode.FieldName = "qAccountCode"
        Me.gccAccountCode.MinWidth = 23
        Me.gccAccountCode.Name = "gccAccountCode"
        Me.gccAccountCode.OptionsColumn.AllowEdit = False
        Me.gccAccountCode.OptionsColumn.ReadOnly = True
        Me.gccAccountCode.Visible = True
        Me.gccAccountCode.VisibleIndex = 3
        Me.gccAccountCode.Width = 87
        '
        'gccOriAccCode
        '
        Me.gccOriAccCode.Caption = "Alt. Account Code"
        Me.gccOriAccCode.FieldName = "OriAccCode"
        Me.gccOriAccCode.MinWidth = 24
        Me.gccOriAccCode.Name = "gccOriAccCode"
        Me.gccOriAccCode.OptionsColumn.AllowEdit = False
        Me.gccOriAccCode.OptionsColumn.ReadOnly = True
        Me.gccOriAccCode.Visible = True
        Me.gccOriAccCode.VisibleIndex = 4
        Me.gccOriAccCode.Width = 94
        '
        'gccAccName
        '
        Me.gccAccName.Caption = "Account Name"
        Me.gccAccName.FieldName = "AccountName"
        Me.gccAccName.MinWidth = 24
        Me.gccAccName.Name = "gccAccName"
        Me.gccAccName.OptionsColumn.AllowEdit = False
        Me.gccAccName.OptionsColumn.ReadOnly = True
        Me.gccAccName.Visible = True
        Me.gccAccName.VisibleIndex = 5
        Me.gccAccName.Width = 94
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.MinWidth = 23
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.OptionsColumn.ReadOnly = True
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 6
        Me.gccFundCode.Width = 87
        '
        'gccAgentCode
        '
        Me.gccAgentCode.Caption = "Agent Code"
        Me.gccAgentCode.FieldName = "qAgentCode"
        Me.gccAgentCode.MinWidth = 23
        Me.gccAgentCode.Name = "gccAgentCode"
        Me.gccAgentCode.OptionsColumn.AllowEdit = False
        Me.gccAgentCode.OptionsColumn.ReadOnly = True
        Me.gccAgentCode.Visible = True
        Me.gccAgentCode.VisibleIndex = 7
        Me.gccAgentCode.Width = 87
        '
        'gccTrnDesc
        '
        Me.gccTrnDesc.Caption = "Transaction Type"
        Me.gccTrnDesc.FieldName = "TrnDesc"
        Me.gccTrnDesc.MinWidth = 24
        Me.gccTrnDesc.Name = "gccTrnDesc"
        Me.gccTrnDesc.OptionsColumn.AllowEdit = False
        Me.gccTrnDesc.OptionsColumn.ReadOnly = True
        Me.gccTrnDesc.Visible = True
        Me.gccTrnDesc.VisibleIndex = 8
        Me.gccTrnDesc.Width = 94
        '
        'gccFullRedeem
        '
        Me.gccFullRedeem.Caption = "Full Redemption"
        Me.gccFullRedeem.FieldName = "FullRedemption"
        Me.gccFullRedeem.MinWidth = 24
        Me.gccFullRedeem.Name = "gccFullRedeem"
        Me.gccFullRedeem.OptionsColumn.AllowEdit = False
        Me.gccFullRedeem.OptionsColumn.ReadOnly = True
        Me.gccFullRedeem.Visible = True
        Me.gccFullRedeem.VisibleIndex = 10
        Me.gccFullRedeem.Width = 94
        '
        'gccOrderPrice
        '
        Me.gccOrderPrice.Caption = "Order Price"
        Me.gccOrderPrice.DisplayFormat.FormatString = "f6"
        Me.gccOrderPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccOrderPrice.FieldName = "OrderPrice"
        Me.gccOrderPrice.MinWidth = 23
        Me.gccOrderPrice.Name = "gccOrderPrice"
        Me.gccOrderPrice.OptionsColumn.AllowEdit = False
        Me.gccOrderPrice.OptionsColumn.ReadOnly = True
        Me.gccOrderPrice.Visible = True
        Me.gccOrderPrice.VisibleIndex = 11
        Me.gccOrderPrice.Width = 87
        '
        'gccTradeDate
        '
        Me.gccTradeDate.Caption = "Trade Date"
        Me.gccTradeDate.DisplayFormat.FormatString = "d"
        Me.gccTradeDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccTradeDate.FieldName = "TradeDate"
        Me.gccTradeDate.MinWidth = 23
        Me.gccTradeDate.Name = "gccTradeDate"
        Me.gccTradeDate.OptionsColumn.AllowEdit = False
        Me.gccTradeDate.OptionsColumn.ReadOnly = True
        Me.gccTradeDate.Visible = True
        Me.gccTradeDate.VisibleIndex = 13
        Me.gccTradeDate.Width = 87
        '
        'gccValueDate
        '
        Me.gccValueDate.Caption = "Value Date"
        Me.gccValueDate.DisplayFormat.FormatString = "d"
        Me.gccValueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccValueDate.FieldName = "ValueDate"
        Me.gccValueDate.MinWidth = 23
        Me.gccValueDate.Name = "gccValueDate"
        Me.gccValueDate.OptionsColumn.AllowEdit = False
        Me.gccValueDate.OptionsColumn.ReadOnly = True
        Me.gccValueDate.Visible = True
        Me.gccValueDate.VisibleIndex = 14
        Me.gccValueDate.Width = 87
        '
        'gccActSettleDate
        '
        Me.gccActSettleDate.Caption = "Act Settle Date"
        Me.gccActSettleDate.FieldName = "ActSettleDate"
        Me.gccActSettleDate.MinWidth = 23
        Me.gccActSettleDate.Name = "gccActSettleDate"
        Me.gccActSettleDate.OptionsColumn.AllowEdit = False
        Me.gccActSettleDate.OptionsColumn.ReadOnly = True
        Me.gccActSettleDate.Visible = True
        Me.gccActSettleDate.VisibleIndex = 15
        Me.gccActSettleDate.Width = 87
        '
        'gccUPFrCharRate
        '
        Me.gccUPFrCharRate.Caption = "UPFr Char Rate"
        Me.gccUPFrCharRate.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.gccUPFrCharRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUPFrCharRate.FieldName = "UPFrCharRate"
        Me.gccUPFrCharRate.MinWidth = 23
        Me.gccUPFrCharRate.Name = "gccUPFrCharRate"
        Me.gccUPFrCharRate.OptionsColumn.AllowEdit = False
        Me.gccUPFrCharRate.OptionsColumn.ReadOnly = True
        Me.gccUPFrCharRate.Visible = True
        Me.gccUPFrCharRate.VisibleIndex = 16
        Me.gccUPFrCharRate.Width = 87
        '
        'gccTotUPFrCharge
        '
        Me.gccTotUPFrCharge.Caption = "Upfront Charge"
        Me.gccTotUPFrCharge.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTotUPFrCharge.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTotUPFrCharge.FieldName = "TotUPFrCharge"
        Me.gccTotUPFrCharge.MinWidth = 24
        Me.gccTotUPFrCharge.Name = "gccTotUPFrCharge"
        Me.gccTotUPFrCharge.OptionsColumn.AllowEdit = False
        Me.gccTotUPFrCharge.OptionsColumn.ReadOnly = True
        Me.gccTotUPFrCharge.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotUPFrCharge", "{0:n2}")})
        Me.gccTotUPFrCharge.UnboundExpression = "[UPFrCharAmt] + [UpfrontRebate] + [CpgUpFrAmt]"
        Me.gccTotUPFrCharge.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.gccTotUPFrCharge.Visible = True
        Me.gccTotUPFrCharge.VisibleIndex = 17
        Me.gccTotUPFrCharge.Width = 94
        '
        'gccTotCommAmt
        '
        Me.gccTotCommAmt.Caption = "Comm Amount"
        Me.gccTotCommAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccTotCommAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccTotCommAmt.FieldName = "TotCommAmt"
        Me.gccTotCommAmt.MinWidth = 24
        Me.gccTotCommAmt.Name = "gccTotCommAmt"
        Me.gccTotCommAmt.OptionsColumn.AllowEdit = False
        Me.gccTotCommAmt.OptionsColumn.ReadOnly = True
        Me.gccTotCommAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCommAmt", "{0:n2}")})
        Me.gccTotCommAmt.UnboundExpression = "[BaseCommAmt] + [CpgCommAmt] + [CommAdj]"
        Me.gccTotCommAmt.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.gccTotCommAmt.Visible = True
        Me.gccTotCommAmt.VisibleIndex = 20
        Me.gccTotCommAmt.Width = 94
        '
        'gccBankAccNo
        '
        Me.gccBankAccNo.Caption = "Bank Account No."
        Me.gccBankAccNo.FieldName = "BankAccountNo"
        Me.gccBankAccNo.MinWidth = 24
        Me.gccBankAccNo.Name = "gccBankAccNo"
        Me.gccBankAccNo.OptionsColumn.AllowEdit = False
        Me.gccBankAccNo.OptionsColumn.ReadOnly = True
        Me.gccBankAccNo.Visible = True
        Me.gccBankAccNo.VisibleIndex = 21
        Me.gccBankAccNo.Width = 94
        '
        'gccReferenceNo
        '
        Me.gccReferenceNo.Caption = "Reference No"
        Me.gccReferenceNo.FieldName = "ThirdPartyRefId"
        Me.gccReferenceNo.MinWidth = 24
        Me.gccReferenceNo.Name = "gccReferenceNo"
        Me.gccReferenceNo.OptionsColumn.AllowEdit = False
        Me.gccReferenceNo.OptionsColumn.ReadOnly = True
        Me.gccReferenceNo.Visible = True
        Me.gccReferenceNo.VisibleIndex = 22
        Me.gccReferenceNo.Width = 94
        '
        'gccReleaseControl
        '
        Me.gccReleaseControl.Caption = "ReleaseControl"
        Me.gccReleaseControl.FieldName = "ReleaseControl"
        Me.gccReleaseControl.MinWidth = 24
        Me.gccReleaseControl.Name = "gccReleaseControl"
        Me.gccReleaseControl.OptionsColumn.AllowEdit = False
        Me.gccReleaseControl.OptionsColumn.ReadOnly = True
        Me.gccReleaseControl.Visible = True
        Me.gccReleaseControl.VisibleIndex = 23
        Me.gccReleaseControl.Width = 94
        '
        'gccEPFTransactionCode
        '
        Me.gccEPFTransactionCode.Caption = "EPF Tran Code"
        Me.gccEPFTransactionCode.FieldName = "EPFTransactionCode"
        Me.gccEPFTransactionCode.MinWidth = 24
        Me.gccEPFTransactionCode.Name = "gccEPFTransactionCode"
        Me.gccEPFTransactionCode.OptionsColumn.AllowEdit = False
        Me.gccEPFTransactionCode.OptionsColumn.ReadOnly = True
        Me.gccEPFTransactionCode.Visible = True
        Me.gccEPFTransactionCode.VisibleIndex = 24
        Me.gccEPFTransactionCode.Width = 94
        '
        'gccBreachDesc
        '
        Me.gccBreachDesc.Caption = "Breach Desc"
        Me.gccBreachDesc.FieldName = "BreachDesc"
        Me.gccBreachDesc.MinWidth = 24
        Me.gccBreachDesc.Name = "gccBreachDesc"
        Me.gccBreachDesc.OptionsColumn.AllowEdit = False
        Me.gccBreachDesc.OptionsColumn.ReadOnly = True
        Me.gccBreachDesc.Visible = True
        Me.gccBreachDesc.VisibleIndex = 27
        Me.gccBreachDesc.Width = 94
        '
        'gccRemarks
        '
        Me.gccRemarks.Caption = "Remarks"
        Me.gccRemarks.FieldName = "Remarks"
        Me.gccRemarks.MinWidth = 24
        Me.gccRemarks.Name = "gccRemarks"
        Me.gccRemarks.OptionsColumn.AllowEdit = False
        Me.gccRemarks.OptionsColumn.ReadOnly = True
        Me.gccRemarks.Visible = True
        Me.gccRemarks.VisibleIndex = 25
        Me.gccRemarks.Width = 94
        '
        'gccCpgCommAmt
        '
        Me.gccCpgCommAmt.Caption = "Campaign Comm"
        Me.gccCpgCommAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccCpgCommAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccCpgCommAmt.FieldName = "CpgCommAmt"
        Me.gccCpgCommAmt.MinWidth = 24
        Me.gccCpgCommAmt.Name = "gccCpgCommAmt"
        Me.gccCpgCommAmt.OptionsColumn.AllowEdit = False
        Me.gccCpgCommAmt.OptionsColumn.ReadOnly = True
        Me.gccCpgCommAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CpgCommAmt", "{0:n2}")})
        Me.gccCpgCommAmt.Width = 94
        '
        'gccCpgUpfrontAmt
        '
        Me.gccCpgUpfrontAmt.Caption = "Campaign Upfont"
        Me.gccCpgUpfrontAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccCpgUpfrontAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccCpgUpfrontAmt.FieldName = "CpgUpFrAmt"
        Me.gccCpgUpfrontAmt.MinWidth = 24
        Me.gccCpgUpfrontAmt.Name = "gccCpgUpfrontAmt"
        Me.gccCpgUpfrontAmt.OptionsColumn.AllowEdit = False
        Me.gccCpgUpfrontAmt.OptionsColumn.ReadOnly = True
        Me.gccCpgUpfrontAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CpgUpFrAmt", "{0:n2}")})
        Me.gccCpgUpfrontAmt.Width = 94
        '
        'gccTrnCode
        '
        Me.gccTrnCode.Caption = "Trn Code"
        Me.gccTrnCode.FieldName = "qTrnCode"
        Me.gccTrnCode.MinWidth = 23
        Me.gccTrnCode.Name = "gccTrnCode"
        Me.gccTrnCode.OptionsColumn.AllowEdit = False
        Me.gccTrnCode.OptionsColumn.ReadOnly = True
        Me.gccTrnCode.Width = 87
        '
        'gccUpfrontGST
        '
        Me.gccUpfrontGST.Caption = "Upfront Tax"
        Me.gccUpfrontGST.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccUpfrontGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUpfrontGST.FieldName = "GSTAmount"
        Me.gccUpfrontGST.MinWidth = 23
        Me.gccUpfrontGST.Name = "gccUpfrontGST"
        Me.gccUpfrontGST.OptionsColumn.AllowEdit = False
        Me.gccUpfrontGST.OptionsColumn.ReadOnly = True
        Me.gccUpfrontGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GSTAmount", "{0:n2}")})
        Me.gccUpfrontGST.Visible = True
        Me.gccUpfrontGST.VisibleIndex = 29
        Me.gccUpfrontGST.Width = 87
        '
        'gccPlanCode
        '
        Me.gccPlanCode.Caption = "Plan Code"
        Me.gccPlanCode.FieldName = "qPlanCode"
        Me.gccPlanCode.MinWidth = 23
        Me.gccPlanCode.Name = "gccPlanCode"
        Me.gccPlanCode.OptionsColumn.AllowEdit = False
        Me.gccPlanCode.OptionsColumn.ReadOnly = True
        Me.gccPlanCode.Width = 87
        '
        'gccCampaignCode
        '
        Me.gccCampaignCode.Caption = "Campaign Code"
        Me.gccCampaignCode.FieldName = "qCampaignCode"
        Me.gccCampaignCode.MinWidth = 23
        Me.gccCampaignCode.Name = "gccCampaignCode"
        Me.gccCampaignCode.OptionsColumn.AllowEdit = False
        Me.gccCampaignCode.OptionsColumn.ReadOnly = True
        Me.gccCampaignCode.Width = 87
        '
        'gccExpSettleDate
        '
        Me.gccExpSettleDate.Caption = "Exp Settle Date"
        Me.gccExpSettleDate.FieldName = "ExpSettleDate"
        Me.gccExpSettleDate.MinWidth = 23
        Me.gccExpSettleDate.Name = "gccExpSettleDate"
        Me.gccExpSettleDate.OptionsColumn.AllowEdit = False
        Me.gccExpSettleDate.OptionsColumn.ReadOnly = True
        Me.gccExpSettleDate.Width = 87
        '
        'gccSettleMethod
        '
        Me.gccSettleMethod.Caption = "Settle Method"
        Me.gccSettleMethod.FieldName = "SettleMethod"
        Me.gccSettleMethod.MinWidth = 23
        Me.gccSettleMethod.Name = "gccSettleMethod"
        Me.gccSettleMethod.OptionsColumn.AllowEdit = False
        Me.gccSettleMethod.OptionsColumn.ReadOnly = True
        Me.gccSettleMethod.Width = 87
        '
        'gccBaseCommRate
        '
        Me.gccBaseCommRate.Caption = "Base Comm Rate"
        Me.gccBaseCommRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccBaseCommRate.FieldName = "BaseCommRate"
        Me.gccBaseCommRate.MinWidth = 23
        Me.gccBaseCommRate.Name = "gccBaseCommRate"
        Me.gccBaseCommRate.OptionsColumn.AllowEdit = False
        Me.gccBaseCommRate.OptionsColumn.ReadOnly = True
        Me.gccBaseCommRate.Width = 87
        '
        'gccChargeCode
        '
        Me.gccChargeCode.Caption = "Charge Code"
        Me.gccChargeCode.FieldName = "qChargecode"
        Me.gccChargeCode.MinWidth = 23
        Me.gccChargeCode.Name = "gccChargeCode"
        Me.gccChargeCode.OptionsColumn.AllowEdit = False
        Me.gccChargeCode.OptionsColumn.ReadOnly = True
        Me.gccChargeCode.Width = 87
        '
        'gccCommAdj
        '
        Me.gccCommAdj.Caption = "Comm Adj"
        Me.gccCommAdj.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccCommAdj.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccCommAdj.FieldName = "CommAdj"
        Me.gccCommAdj.MinWidth = 23
        Me.gccCommAdj.Name = "gccCommAdj"
        Me.gccCommAdj.OptionsColumn.AllowEdit = False
        Me.gccCommAdj.OptionsColumn.ReadOnly = True
        Me.gccCommAdj.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CommAdj", "{0:n2}")})
        Me.gccCommAdj.Width = 87
        '
        'gccSettleReconKey
        '
        Me.gccSettleReconKey.Caption = "Cheque No."
        Me.gccSettleReconKey.FieldName = "SettleReconKey"
        Me.gccSettleReconKey.MinWidth = 23
        Me.gccSettleReconKey.Name = "gccSettleReconKey"
        Me.gccSettleReconKey.Width = 87
        '
        'gccRemark
        '
        Me.gccRemark.Caption = "Remark"
        Me.gccRemark.FieldName = "Remark"
        Me.gccRemark.MinWidth = 23
        Me.gccRemark.Name = "gccRemark"
        Me.gccRemark.Width = 87
        '
        'gccTransMode
        '
        Me.gccTransMode.Caption = "Transaction Mode"
        Me.gccTransMode.FieldName = "ModeOfTransaction"
        Me.gccTransMode.MinWidth = 25
        Me.gccTransMode.Name = "gccTransMode"
        Me.gccTransMode.OptionsColumn.AllowEdit = False
        Me.gccTransMode.OptionsColumn.ReadOnly = True
        Me.gccTransMode.Visible = True
        Me.gccTransMode.VisibleIndex = 28
        Me.gccTransMode.Width = 94
        '
        'gccCommGST
        '
        Me.gccCommGST.Caption = "Comm Tax"
        Me.gccCommGST.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccCommGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccCommGST.FieldName = "CommGST"
        Me.gccCommGST.MinWidth = 25
        Me.gccCommGST.Name = "gccCommGST"
        Me.gccCommGST.OptionsColumn.AllowEdit = False
        Me.gccCommGST.OptionsColumn.ReadOnly = True
        Me.gccCommGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CommGST", "{0:n2}")})
        Me.gccCommGST.Width = 94
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Panel4)
        Me.GroupControl1.Location = New System.Drawing.Point(47, 281)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(304, 226)
        Me.GroupControl1.TabIndex = 71
        Me.GroupControl1.Text = "Cheque No. Reconciliation"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.calcETotalAmount)
        Me.Panel4.Controls.Add(Me.calcETotalUnits)
        Me.Panel4.Controls.Add(Me.LabelControl7)
        Me.Panel4.Controls.Add(Me.btnSearch)
        Me.Panel4.Controls.Add(Me.LabelControl6)
        Me.Panel4.Controls.Add(Me.txtEChequeNo)
        Me.Panel4.Controls.Add(Me.LabelControl2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(2, 28)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 196)
        Me.Panel4.TabIndex = 0
        '
        'calcETotalAmount
        '
        Me.calcETotalAmount.Location = New System.Drawing.Point(135, 139)
        Me.calcETotalAmount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcETotalAmount.Name = "calcETotalAmount"
        Me.calcETotalAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcETotalAmount.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcETotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcETotalAmount.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem1.Text = "Order Amount"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Total Order Amount"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.calcETotalAmount.SuperTip = SuperToolTip1
        Me.calcETotalAmount.TabIndex = 8
        '
        'calcETotalUnits
        '
        Me.calcETotalUnits.Location = New System.Drawing.Point(135, 110)
        Me.calcETotalUnits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcETotalUnits.Name = "calcETotalUnits"
        Me.calcETotalUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcETotalUnits.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcETotalUnits.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcETotalUnits.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem2.Text = "Order Units"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Total Order Units"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.calcETotalUnits.SuperTip = SuperToolTip2
        Me.calcETotalUnits.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(20, 148)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "Total Amount"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(206, 63)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 28)
        ToolTipTitleItem3.Text = "Search"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Get the total order units and order amount in the grid for the particular cheque" &
    " no. "
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnSearch.SuperTip = SuperToolTip3
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(20, 113)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Total Units"
        '
        'txtEChequeNo
        '
        Me.txtEChequeNo.Location = New System.Drawing.Point(135, 31)
        Me.txtEChequeNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtEChequeNo.Name = "txtEChequeNo"
        Me.txtEChequeNo.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem4.Text = "Cheque No."
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Please Enter Cheque No."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.txtEChequeNo.SuperTip = SuperToolTip4
        Me.txtEChequeNo.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(20, 34)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Payment Reference"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(43, 231)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(287, 17)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "* Double click on grid row to edit order details"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(47, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl1.TabIndex = 59
        Me.LabelControl1.Text = "Trade Date From"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(47, 98)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl3.TabIndex = 66
        Me.LabelControl3.Text = "Fund Code"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(45, 130)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl4.TabIndex = 67
        Me.LabelControl4.Text = "Account Code"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(47, 162)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl5.TabIndex = 68
        Me.LabelControl5.Text = "Agent Code"
        '
        'dtpEStartDate
        '
        Me.dtpEStartDate.EditValue = Nothing
        Me.dtpEStartDate.Location = New System.Drawing.Point(177, 36)
        Me.dtpEStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpEStartDate.Name = "dtpEStartDate"
        Me.dtpEStartDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpEStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpEStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEStartDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem5.Text = "Trade Date"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Please Enter Trade Date"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.dtpEStartDate.SuperTip = SuperToolTip5
        Me.dtpEStartDate.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnExcel)
        Me.Panel3.Controls.Add(Me.btnEnquiry)
        Me.Panel3.Controls.Add(Me.btnEReset)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 639)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(861, 60)
        Me.Panel3.TabIndex = 58
        '
        'btnExcel
        '
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExcel.ImageOptions.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Excel
        Me.btnExcel.Location = New System.Drawing.Point(531, 0)
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(110, 60)
        ToolTipTitleItem6.Text = "Export to Excel"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Click to Export Enquiry Data to Excel"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnExcel.SuperTip = SuperToolTip6
        Me.btnExcel.TabIndex = 5
        Me.btnExcel.Text = "Excel"
        '
        'btnEnquiry
        '
        Me.btnEnquiry.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEnquiry.ImageOptions.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Search
        Me.btnEnquiry.Location = New System.Drawing.Point(641, 0)
        Me.btnEnquiry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnEnquiry.Name = "btnEnquiry"
        Me.btnEnquiry.Size = New System.Drawing.Size(110, 60)
        ToolTipTitleItem7.Text = "Enquiry"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Click to search for Order Transactions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Search Items:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Trade Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Fund Code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Account Code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. Agent Code"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnEnquiry.SuperTip = SuperToolTip7
        Me.btnEnquiry.TabIndex = 6
        Me.btnEnquiry.Text = "Enquiry"
        '
        'btnEReset
        '
        Me.btnEReset.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEReset.ImageOptions.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Cancel
        Me.btnEReset.Location = New System.Drawing.Point(751, 0)
        Me.btnEReset.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnEReset.Name = "btnEReset"
        Me.btnEReset.Size = New System.Drawing.Size(110, 60)
        ToolTipTitleItem8.Text = "Reset"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Click to Reset the Screen"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnEReset.SuperTip = SuperToolTip8
        Me.btnEReset.TabIndex = 7
        Me.btnEReset.Text = "Reset"
        '
        'dmOrder
        '
        Me.dmOrder.Form = Me
        Me.dmOrder.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.dpOrderList})
        Me.dmOrder.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'panelContainer1
        '
        Me.panelContainer1.ActiveChild = Me.dpOrderMode
        Me.panelContainer1.Controls.Add(Me.dpOrderMode)
        Me.panelContainer1.Controls.Add(Me.dpEnquiryMode)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.panelContainer1.FloatSize = New System.Drawing.Size(300, 300)
        Me.panelContainer1.FloatVertical = True
        Me.panelContainer1.ID = New System.Guid("2d5c160d-08bc-46dd-ae6b-1e18a19333a6")
        Me.panelContainer1.Location = New System.Drawing.Point(0, 0)
        Me.panelContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(871, 300)
        Me.panelContainer1.Size = New System.Drawing.Size(871, 793)
        Me.panelContainer1.Tabbed = True
        Me.panelContainer1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.panelContainer1.Text = "panelContainer1"
        '
        'dpOrderMode
        '
        Me.dpOrderMode.Controls.Add(Me.DockPanel1_Container)
        Me.dpOrderMode.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.dpOrderMode.FloatSize = New System.Drawing.Size(300, 300)
        Me.dpOrderMode.FloatVertical = True
        Me.dpOrderMode.ID = New System.Guid("050de7da-dfed-4a6b-821c-fa67509b7de3")
        Me.dpOrderMode.Location = New System.Drawing.Point(4, 90)
        Me.dpOrderMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dpOrderMode.Name = "dpOrderMode"
        Me.dpOrderMode.Options.FloatOnDblClick = False
        Me.dpOrderMode.Options.ShowCloseButton = False
        Me.dpOrderMode.OriginalSize = New System.Drawing.Size(1006, 699)
        Me.dpOrderMode.Size = New System.Drawing.Size(861, 699)
        Me.dpOrderMode.Text = "Order Mode"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Panel1)
        Me.DockPanel1_Container.Controls.Add(Me.Panel2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(861, 699)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'dpEnquiryMode
        '
        Me.dpEnquiryMode.Controls.Add(Me.DockPanel3_Container)
        Me.dpEnquiryMode.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.dpEnquiryMode.ID = New System.Guid("b18da6fb-cdc3-4d44-b880-5aa211bdd695")
        Me.dpEnquiryMode.Location = New System.Drawing.Point(4, 90)
        Me.dpEnquiryMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dpEnquiryMode.Name = "dpEnquiryMode"
        Me.dpEnquiryMode.Options.FloatOnDblClick = False
        Me.dpEnquiryMode.Options.ShowCloseButton = False
        Me.dpEnquiryMode.OriginalSize = New System.Drawing.Size(1006, 699)
        Me.dpEnquiryMode.Size = New System.Drawing.Size(861, 699)
        Me.dpEnquiryMode.Text = "Enquiry Mode"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl8)
        Me.DockPanel3_Container.Controls.Add(Me.dtpEEndDate)
        Me.DockPanel3_Container.Controls.Add(Me.Label2)
        Me.DockPanel3_Container.Controls.Add(Me.GroupControl1)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl3)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel3_Container.Controls.Add(Me.Panel3)
        Me.DockPanel3_Container.Controls.Add(Me.cmbEAgentCode)
        Me.DockPanel3_Container.Controls.Add(Me.dtpEStartDate)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel3_Container.Controls.Add(Me.cmbEFundCode)
        Me.DockPanel3_Container.Controls.Add(Me.cmbEAccountCode)
        Me.DockPanel3_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel3_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(861, 699)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(45, 70)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl8.TabIndex = 73
        Me.LabelControl8.Text = "Trade Date To"
        '
        'dtpEEndDate
        '
        Me.dtpEEndDate.EditValue = Nothing
        Me.dtpEEndDate.Location = New System.Drawing.Point(177, 66)
        Me.dtpEEndDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpEEndDate.Name = "dtpEEndDate"
        Me.dtpEEndDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.dtpEEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpEEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEEndDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem9.Text = "Trade Date"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Please Enter Trade Date"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.dtpEEndDate.SuperTip = SuperToolTip9
        Me.dtpEEndDate.TabIndex = 72
        '
        'dpOrderList
        '
        Me.dpOrderList.Controls.Add(Me.DockPanel2_Container)
        Me.dpOrderList.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.dpOrderList.DockedAsTabbedDocument = True
        Me.dpOrderList.FloatLocation = New System.Drawing.Point(731, 187)
        Me.dpOrderList.FloatVertical = True
        Me.dpOrderList.ID = New System.Guid("b056a813-bb4a-45a8-83b9-713cf2fa47b7")
        Me.dpOrderList.Location = New System.Drawing.Point(0, 0)
        Me.dpOrderList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dpOrderList.Name = "dpOrderList"
        Me.dpOrderList.Options.FloatOnDblClick = False
        Me.dpOrderList.Options.ShowCloseButton = False
        Me.dpOrderList.OriginalSize = New System.Drawing.Size(300, 300)
        Me.dpOrderList.Size = New System.Drawing.Size(525, 676)
        Me.dpOrderList.Text = "Order List"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.gcOrderList)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel2_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(525, 676)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'docMOrder
        '
        Me.docMOrder.ContainerControl = Me
        Me.docMOrder.View = Me.TabbedView1
        Me.docMOrder.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.TabbedView1})
        '
        'TabbedView1
        '
        Me.TabbedView1.DocumentGroups.AddRange(New DevExpress.XtraBars.Docking2010.Views.Tabbed.DocumentGroup() {Me.DocumentGroup1})
        Me.TabbedView1.Documents.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseDocument() {Me.Document1})
        ContainerTabedGroup.Element = Me.DocumentGroup1
        Me.TabbedView1.RootContainer.Nodes.AddRange(New DevExpress.XtraBars.Docking2010.Views.Tabbed.DockingContainer() {ContainerTabedGroup})
        '
        'UcHomeOrderScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pHeader)
        Me.Controls.Add(Me.panelContainer1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcHomeOrderScreen"
        Me.Size = New System.Drawing.Size(1402, 793)
        CType(Me.DocumentGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Document1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpExpSettleDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpExpSettleDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpActualSettle.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpActualSettle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcOrderUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcOrderPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPlanCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCampaignCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcUpfChargeAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcBaseCommAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcBankCharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcUpfRebate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCommAdj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CalcGSTCommAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTransMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSettleMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFullRedeem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcUpfChargeRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mmRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.ListBreachDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.ListRemarks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankAccNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEPFTransactionCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReleaseControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenceId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTotCommAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCpgCommAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTotUpfCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCpgUpfrontAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcUpfrontGSTAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChargeCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcNetProceed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcGrossProceed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGInvestMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrnCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DxValidateOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOrderList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrderList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.calcETotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcETotalUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DxValidateTranType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelContainer1.ResumeLayout(False)
        Me.dpOrderMode.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.dpEnquiryMode.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        Me.DockPanel3_Container.PerformLayout()
        CType(Me.dtpEEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dpOrderList.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.docMOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
