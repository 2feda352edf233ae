Partial Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.gccGrossProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUPFrChargeAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBaseCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUpfrontRebate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccNetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBreachFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatusDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DocumentGroup1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.DocumentGroup(Me.components)
        Me.Document1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.Document(Me.components)
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.lblTradeDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblValueDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrnCode = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrderID = New DevExpress.XtraEditors.TextEdit()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblAccountCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblAgentCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblExpSettleDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblActualDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblSettleMethod = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrderUnits = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrderPrice = New DevExpress.XtraEditors.LabelControl()
        Me.dtpTradeDate = New DevExpress.XtraEditors.DateEdit()
        Me.dtpValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.cmbFundCode = New RiskkControls.RiskkLookUpEdit()
        Me.cmbAccountCode = New RiskkControls.RiskkLookUpEdit()
        Me.cmbAgentCode = New RiskkControls.RiskkLookUpEdit()
        Me.dtpExpSettleDate = New DevExpress.XtraEditors.DateEdit()
        Me.dtpActualSettle = New DevExpress.XtraEditors.DateEdit()
        Me.calcOrderUnits = New DevExpress.XtraEditors.CalcEdit()
        Me.calcOrderPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.lblGrossProceed = New DevExpress.XtraEditors.LabelControl()
        Me.lblCampaign = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpfrontChargeAmt = New DevExpress.XtraEditors.LabelControl()
        Me.lblBaseCommAmt = New DevExpress.XtraEditors.LabelControl()
        Me.lblBankCharges = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpfrontRebate = New DevExpress.XtraEditors.LabelControl()
        Me.lblCommAdjustment = New DevExpress.XtraEditors.LabelControl()
        Me.lblNetProceed = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPlanCode = New RiskkControls.RiskkLookUpEdit()
        Me.cmbCampaignCode = New RiskkControls.RiskkLookUpEdit()
        Me.calcUpfChargeAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.calcBaseCommAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.calcBankCharges = New DevExpress.XtraEditors.CalcEdit()
        Me.calcUpfRebate = New DevExpress.XtraEditors.CalcEdit()
        Me.calcCommAdj = New DevExpress.XtraEditors.CalcEdit()
        Me.lblChequeNumber = New DevExpress.XtraEditors.LabelControl()
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcGSTCommAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.cmbTransMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblTransMode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSettleMethod = New RiskkControls.RiskkLookUpEdit()
        Me.chkFullRedeem = New DevExpress.XtraEditors.CheckEdit()
        Me.calcUpfChargeRate = New DevExpress.XtraEditors.CalcEdit()
        Me.lblUpfChargeRate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.mmRemarks = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListBreachDetails = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListRemarks = New DevExpress.XtraEditors.ListBoxControl()
        Me.cmbBankAccNo = New RiskkControls.RiskkLookUpEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEPFTransactionCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReleaseControl = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferenceId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtActualCommRate = New System.Windows.Forms.TextBox()
        Me.txtCpgCommRate = New System.Windows.Forms.TextBox()
        Me.txtCpgUpFrontRate = New System.Windows.Forms.TextBox()
        Me.txtBaseCommRate = New System.Windows.Forms.TextBox()
        Me.txtActualUpfRate = New System.Windows.Forms.TextBox()
        Me.calcTotCommAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.calcCpgCommAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCpgCommAmt = New DevExpress.XtraEditors.LabelControl()
        Me.LblTotalUpfront = New DevExpress.XtraEditors.LabelControl()
        Me.calcTotUpfCharge = New DevExpress.XtraEditors.CalcEdit()
        Me.calcCpgUpfrontAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCpgUpFrontAmt = New DevExpress.XtraEditors.LabelControl()
        Me.LblUpfrontGST = New DevExpress.XtraEditors.LabelControl()
        Me.CalcUpfrontGSTAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOrderID = New DevExpress.XtraEditors.LabelControl()
        Me.txtChargeCode = New DevExpress.XtraEditors.TextEdit()
        Me.calcNetProceed = New DevExpress.XtraEditors.CalcEdit()
        Me.calcGrossProceed = New DevExpress.XtraEditors.CalcEdit()
        Me.lblInvestMode = New DevExpress.XtraEditors.LabelControl()
        Me.RGInvestMode = New DevExpress.XtraEditors.RadioGroup()
        Me.cmbTrnCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddToGrid = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.DxValidateOrder = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.cmbEAgentCode = New RiskkControls.RiskkLookUpEdit()
        Me.cmbEAccountCode = New RiskkControls.RiskkLookUpEdit()
        Me.cmbEFundCode = New RiskkControls.RiskkLookUpEdit()
        Me.gcOrderList = New DevExpress.XtraGrid.GridControl()
        Me.gvOrderList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccDelete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RPBtnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gccAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOriAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFullRedeem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOrderPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTradeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccActSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUPFrCharRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotUPFrCharge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTotCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBankAccNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccReferenceNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccReleaseControl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEPFTransactionCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBreachDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCpgCommAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCpgUpfrontAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUpfrontGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccPlanCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCampaignCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccExpSettleDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBaseCommRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccChargeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCommAdj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccSettleReconKey = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccTransMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccCommGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.calcETotalAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.calcETotalUnits = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEnquiry = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEReset = New DevExpress.XtraEditors.SimpleButton()
        Me.DxValidateTranType = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dmOrder = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.dpOrderMode = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.dpEnquiryMode = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.dpOrderList = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.docMOrder = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.TabbedView1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(Me.components)
        CType(Me.DocumentGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Document1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpTradeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpExpSettleDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpExpSettleDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpActualSettle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpActualSettle.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcOrderUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcOrderPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPlanCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCampaignCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcUpfChargeAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcBaseCommAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcBankCharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcUpfRebate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcCommAdj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CalcGSTCommAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTransMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSettleMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFullRedeem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcUpfChargeRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mmRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ListBreachDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.ListRemarks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankAccNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPFTransactionCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReleaseControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenceId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTotCommAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcCpgCommAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcTotUpfCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcCpgUpfrontAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcUpfrontGSTAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChargeCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcNetProceed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcGrossProceed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGInvestMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrnCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DxValidateOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOrderList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrderList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.calcETotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcETotalUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DxValidateTranType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelContainer1.SuspendLayout()
        Me.dpOrderMode.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.dpEnquiryMode.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        CType(Me.dtpEEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dpOrderList.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.docMOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gccGrossProceed
        '
        Me.gccGrossProceed.Caption = "Gross Proceed"
        Me.gccGrossProceed.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccGrossProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccGrossProceed.FieldName = "GrossProceed"
        Me.gccGrossProceed.GroupFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccGrossProceed.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccGrossProceed.MinWidth = 23
        Me.gccGrossProceed.Name = "gccGrossProceed"
        Me.gccGrossProceed.OptionsColumn.AllowEdit = False
        Me.gccGrossProceed.OptionsColumn.ReadOnly = True
        Me.gccGrossProceed.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossProceed", "{0:n2}")})
        Me.gccGrossProceed.Visible = True
        Me.gccGrossProceed.VisibleIndex = 12
        Me.gccGrossProceed.Width = 87
        '
        'gccUPFrChargeAmt
        '
        Me.gccUPFrChargeAmt.Caption = "Upfront Charge"
        Me.gccUPFrChargeAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccUPFrChargeAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUPFrChargeAmt.FieldName = "UPFrCharAmt"
        Me.gccUPFrChargeAmt.MinWidth = 23
        Me.gccUPFrChargeAmt.Name = "gccUPFrChargeAmt"
        Me.gccUPFrChargeAmt.OptionsColumn.AllowEdit = False
        Me.gccUPFrChargeAmt.OptionsColumn.ReadOnly = True
        Me.gccUPFrChargeAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UPFrCharAmt", "{0:n2}")})
        Me.gccUPFrChargeAmt.Width = 87
        '
        'gccBaseCommAmt
        '
        Me.gccBaseCommAmt.Caption = "Base Comm Amt"
        Me.gccBaseCommAmt.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccBaseCommAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccBaseCommAmt.FieldName = "BaseCommAmt"
        Me.gccBaseCommAmt.MinWidth = 23
        Me.gccBaseCommAmt.Name = "gccBaseCommAmt"
        Me.gccBaseCommAmt.OptionsColumn.AllowEdit = False
        Me.gccBaseCommAmt.OptionsColumn.ReadOnly = True
        Me.gccBaseCommAmt.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BaseCommAmt", "{0:n2}")})
        Me.gccBaseCommAmt.Width = 87
        '
        'gccBankCharges
        '
        Me.gccBankCharges.Caption = "Bank Charges"
        Me.gccBankCharges.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccBankCharges.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccBankCharges.FieldName = "BankChargesAmt"
        Me.gccBankCharges.MinWidth = 23
        Me.gccBankCharges.Name = "gccBankCharges"
        Me.gccBankCharges.OptionsColumn.AllowEdit = False
        Me.gccBankCharges.OptionsColumn.ReadOnly = True
        Me.gccBankCharges.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BankChargesAmt", "{0:n2}")})
        Me.gccBankCharges.Visible = True
        Me.gccBankCharges.VisibleIndex = 18
        Me.gccBankCharges.Width = 87
        '
        'gccUpfrontRebate
        '
        Me.gccUpfrontRebate.Caption = "Upfront Rebate"
        Me.gccUpfrontRebate.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccUpfrontRebate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUpfrontRebate.FieldName = "UpfrontRebate"
        Me.gccUpfrontRebate.MinWidth = 23
        Me.gccUpfrontRebate.Name = "gccUpfrontRebate"
        Me.gccUpfrontRebate.OptionsColumn.AllowEdit = False
        Me.gccUpfrontRebate.OptionsColumn.ReadOnly = True
        Me.gccUpfrontRebate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UpfrontRebate", "{0:n2}")})
        Me.gccUpfrontRebate.Width = 87
        '
        'gccNetProceed
        '
        Me.gccNetProceed.Caption = "Net Proceed"
        Me.gccNetProceed.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccNetProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccNetProceed.FieldName = "NetProceed"
        Me.gccNetProceed.MinWidth = 23
        Me.gccNetProceed.Name = "gccNetProceed"
        Me.gccNetProceed.OptionsColumn.AllowEdit = False
        Me.gccNetProceed.OptionsColumn.ReadOnly = True
        Me.gccNetProceed.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NetProceed", "{0:n2}")})
        Me.gccNetProceed.Visible = True
        Me.gccNetProceed.VisibleIndex = 19
        Me.gccNetProceed.Width = 87
        '
        'gccOrderUnits
        '
        Me.gccOrderUnits.Caption = "Order Units"
        Me.gccOrderUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccOrderUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccOrderUnits.FieldName = "OrderUnits"
        Me.gccOrderUnits.MinWidth = 23
        Me.gccOrderUnits.Name = "gccOrderUnits"
        Me.gccOrderUnits.OptionsColumn.AllowEdit = False
        Me.gccOrderUnits.OptionsColumn.ReadOnly = True
        Me.gccOrderUnits.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OrderUnits", "{0:n2}")})
        Me.gccOrderUnits.Visible = True
        Me.gccOrderUnits.VisibleIndex = 9
        Me.gccOrderUnits.Width = 87
        '
        'gccBreachFlag
        '
        Me.gccBreachFlag.Caption = "Breach Flag"
        Me.gccBreachFlag.FieldName = "BreachFlag"
        Me.gccBreachFlag.MinWidth = 24
        Me.gccBreachFlag.Name = "gccBreachFlag"
        Me.gccBreachFlag.OptionsColumn.AllowEdit = False
        Me.gccBreachFlag.OptionsColumn.ReadOnly = True
        Me.gccBreachFlag.Visible = True
        Me.gccBreachFlag.VisibleIndex = 26
        Me.gccBreachFlag.Width = 94
        '
        'gccOrderID
        '
        Me.gccOrderID.Caption = "Order ID"
        Me.gccOrderID.FieldName = "qOrderID"
        Me.gccOrderID.MinWidth = 23
        Me.gccOrderID.Name = "gccOrderID"
        Me.gccOrderID.OptionsColumn.AllowEdit = False
        Me.gccOrderID.OptionsColumn.ReadOnly = True
        Me.gccOrderID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "qOrderID", "Total: {0}")})
        Me.gccOrderID.Visible = True
        Me.gccOrderID.VisibleIndex = 2
        Me.gccOrderID.Width = 87
        '
        'gccStatus
        '
        Me.gccStatus.Caption = "Status"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.MinWidth = 24
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.Width = 94
        '
        'gccStatusDesc
        '
        Me.gccStatusDesc.Caption = "StatusDesc"
        Me.gccStatusDesc.FieldName = "StatusDesc"
        Me.gccStatusDesc.MinWidth = 24
        Me.gccStatusDesc.Name = "gccStatusDesc"
        Me.gccStatusDesc.OptionsColumn.AllowEdit = False
        Me.gccStatusDesc.OptionsColumn.ReadOnly = True
        Me.gccStatusDesc.Visible = True
        Me.gccStatusDesc.VisibleIndex = 1
        Me.gccStatusDesc.Width = 94
        '
        'DocumentGroup1
        '
        Me.DocumentGroup1.Items.AddRange(New DevExpress.XtraBars.Docking2010.Views.Tabbed.Document() {Me.Document1})
        '
        'Document1
        '
        Me.Document1.Caption = "Order List"
        Me.Document1.ControlName = "dpOrderList"
        Me.Document1.FloatLocation = New System.Drawing.Point(731, 187)
        Me.Document1.FloatSize = New System.Drawing.Size(200, 200)
        Me.Document1.Properties.AllowClose = DevExpress.Utils.DefaultBoolean.[True]
        Me.Document1.Properties.AllowFloat = DevExpress.Utils.DefaultBoolean.[False]
        Me.Document1.Properties.AllowFloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.Document1.Properties.ShowPinButton = DevExpress.Utils.DefaultBoolean.[False]
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(871, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(531, 79)
        Me.pHeader.TabIndex = 0
        '
        'PicLogo
        '
        Me.PicLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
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
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(237, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Unit Registry Transaction Order Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(124, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Order Screen"
        '
        'lblTradeDate
        '
        Me.lblTradeDate.Location = New System.Drawing.Point(34, 50)
        Me.lblTradeDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTradeDate.Name = "lblTradeDate"
        Me.lblTradeDate.Size = New System.Drawing.Size(64, 16)
        Me.lblTradeDate.TabIndex = 1
        Me.lblTradeDate.Text = "Trade Date"
        '
        'lblValueDate
        '
        Me.lblValueDate.Location = New System.Drawing.Point(34, 81)
        Me.lblValueDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblValueDate.Name = "lblValueDate"
        Me.lblValueDate.Size = New System.Drawing.Size(62, 16)
        Me.lblValueDate.TabIndex = 2
        Me.lblValueDate.Text = "Value Date"
        '
        'lblTrnCode
        '
        Me.lblTrnCode.Location = New System.Drawing.Point(34, 110)
        Me.lblTrnCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTrnCode.Name = "lblTrnCode"
        Me.lblTrnCode.Size = New System.Drawing.Size(99, 16)
        Me.lblTrnCode.TabIndex = 3
        Me.lblTrnCode.Text = "Transaction Type"
        '
        'txtOrderID
        '
        Me.txtOrderID.Enabled = False
        Me.txtOrderID.Location = New System.Drawing.Point(774, 520)
        Me.txtOrderID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtOrderID.Properties.Appearance.Options.UseBackColor = True
        Me.txtOrderID.Size = New System.Drawing.Size(55, 22)
        ToolTipTitleItem6.Text = "Order ID"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Order ID"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.txtOrderID.SuperTip = SuperToolTip6
        Me.txtOrderID.TabIndex = 2
        Me.txtOrderID.Visible = False
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(34, 139)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(61, 16)
        Me.lblFundCode.TabIndex = 10
        Me.lblFundCode.Text = "Fund Code"
        '
        'lblAccountCode
        '
        Me.lblAccountCode.Location = New System.Drawing.Point(34, 169)
        Me.lblAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAccountCode.Name = "lblAccountCode"
        Me.lblAccountCode.Size = New System.Drawing.Size(78, 16)
        Me.lblAccountCode.TabIndex = 11
        Me.lblAccountCode.Text = "Account Code"
        '
        'lblAgentCode
        '
        Me.lblAgentCode.Location = New System.Drawing.Point(34, 199)
        Me.lblAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAgentCode.Name = "lblAgentCode"
        Me.lblAgentCode.Size = New System.Drawing.Size(66, 16)
        Me.lblAgentCode.TabIndex = 12
        Me.lblAgentCode.Text = "Agent Code"
        '
        'lblExpSettleDate
        '
        Me.lblExpSettleDate.Location = New System.Drawing.Point(34, 226)
        Me.lblExpSettleDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblExpSettleDate.Name = "lblExpSettleDate"
        Me.lblExpSettleDate.Size = New System.Drawing.Size(118, 16)
        Me.lblExpSettleDate.TabIndex = 13
        Me.lblExpSettleDate.Text = "Expected Settle Date"
        '
        'lblActualDate
        '
        Me.lblActualDate.Location = New System.Drawing.Point(34, 255)
        Me.lblActualDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblActualDate.Name = "lblActualDate"
        Me.lblActualDate.Size = New System.Drawing.Size(102, 16)
        Me.lblActualDate.TabIndex = 14
        Me.lblActualDate.Text = "Actual Settle Date"
        '
        'lblSettleMethod
        '
        Me.lblSettleMethod.Location = New System.Drawing.Point(34, 286)
        Me.lblSettleMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSettleMethod.Name = "lblSettleMethod"
        Me.lblSettleMethod.Size = New System.Drawing.Size(79, 16)
        Me.lblSettleMethod.TabIndex = 15
        Me.lblSettleMethod.Text = "Settle Method"
        '
        'lblOrderUnits
        '
        Me.lblOrderUnits.Location = New System.Drawing.Point(415, 110)
        Me.lblOrderUnits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOrderUnits.Name = "lblOrderUnits"
        Me.lblOrderUnits.Size = New System.Drawing.Size(65, 16)
        Me.lblOrderUnits.TabIndex = 16
        Me.lblOrderUnits.Text = "Order Units"
        '
        'lblOrderPrice
        '
        Me.lblOrderPrice.Location = New System.Drawing.Point(415, 139)
        Me.lblOrderPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOrderPrice.Name = "lblOrderPrice"
        Me.lblOrderPrice.Size = New System.Drawing.Size(65, 16)
        Me.lblOrderPrice.TabIndex = 17
        Me.lblOrderPrice.Text = "Order Price"
        '
        'dtpTradeDate
        '
        Me.dtpTradeDate.EditValue = Nothing
        Me.dtpTradeDate.Location = New System.Drawing.Point(177, 48)
        Me.dtpTradeDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpTradeDate.Name = "dtpTradeDate"
        Me.dtpTradeDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpTradeDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpTradeDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpTradeDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpTradeDate.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem7.Text = "Trade Date"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Please Enter Trade Date"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.dtpTradeDate.SuperTip = SuperToolTip7
        Me.dtpTradeDate.TabIndex = 1
        '
        'dtpValueDate
        '
        Me.dtpValueDate.EditValue = Nothing
        Me.dtpValueDate.Location = New System.Drawing.Point(177, 78)
        Me.dtpValueDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpValueDate.Name = "dtpValueDate"
        Me.dtpValueDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpValueDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpValueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpValueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpValueDate.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem8.Text = "Value Date"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Please Enter Value Date"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.dtpValueDate.SuperTip = SuperToolTip8
        Me.dtpValueDate.TabIndex = 2
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(177, 135)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 408
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem9.Text = "Fund Code"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Please Enter Fund Code"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.cmbFundCode.SuperTip = SuperToolTip9
        Me.cmbFundCode.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter Fund Code"
        Me.DxValidateTranType.SetValidationRule(Me.cmbFundCode, ConditionValidationRule1)
        '
        'cmbAccountCode
        '
        Me.cmbAccountCode.Location = New System.Drawing.Point(177, 166)
        Me.cmbAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAccountCode.Name = "cmbAccountCode"
        Me.cmbAccountCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbAccountCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.cmbAccountCode.Properties.DropDownRows = 8
        Me.cmbAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAccountCode.Properties.HotTrackItems = False
        Me.cmbAccountCode.Properties.NullText = ""
        Me.cmbAccountCode.Properties.PopupWidth = 408
        Me.cmbAccountCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbAccountCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.cmbAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAccountCode.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem10.Text = "Account Code"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Please Enter Account Code"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.cmbAccountCode.SuperTip = SuperToolTip10
        Me.cmbAccountCode.TabIndex = 5
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Please Enter Account Code"
        Me.DxValidateTranType.SetValidationRule(Me.cmbAccountCode, ConditionValidationRule2)
        '
        'cmbAgentCode
        '
        Me.cmbAgentCode.Location = New System.Drawing.Point(177, 196)
        Me.cmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgentCode.Name = "cmbAgentCode"
        Me.cmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search)})
        Me.cmbAgentCode.Properties.DropDownRows = 8
        Me.cmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAgentCode.Properties.HotTrackItems = False
        Me.cmbAgentCode.Properties.NullText = ""
        Me.cmbAgentCode.Properties.PopupWidth = 408
        Me.cmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.DoubleClick
        Me.cmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentCode.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem11.Text = "Agent Code"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Please Enter Agent Code"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.cmbAgentCode.SuperTip = SuperToolTip11
        Me.cmbAgentCode.TabIndex = 6
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Please Enter Agent Code"
        Me.DxValidateTranType.SetValidationRule(Me.cmbAgentCode, ConditionValidationRule3)
        '
        'dtpExpSettleDate
        '
        Me.dtpExpSettleDate.EditValue = Nothing
        Me.dtpExpSettleDate.Location = New System.Drawing.Point(177, 223)
        Me.dtpExpSettleDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpExpSettleDate.Name = "dtpExpSettleDate"
        Me.dtpExpSettleDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpExpSettleDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtpExpSettleDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpExpSettleDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpExpSettleDate.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem12.Text = "Expected Settle Date"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Please Enter Expected Settle Date"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.dtpExpSettleDate.SuperTip = SuperToolTip12
        Me.dtpExpSettleDate.TabIndex = 7
        '
        'dtpActualSettle
        '
        Me.dtpActualSettle.EditValue = Nothing
        Me.dtpActualSettle.Location = New System.Drawing.Point(177, 251)
        Me.dtpActualSettle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpActualSettle.Name = "dtpActualSettle"
        Me.dtpActualSettle.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtpActualSettle.Properties.Appearance.Options.UseBackColor = True
        Me.dtpActualSettle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpActualSettle.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpActualSettle.Size = New System.Drawing.Size(129, 22)
        Me.InitializeChargesLayout()
        Me.InitializeOrderListLayout()
        Me.InitializeColumnsDockLayout()
    End Sub

End Class
